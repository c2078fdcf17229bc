<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A setup screen's search form: a field for each parameter of its controller's Search action. --%>
<% Dim form = New ViewDataDictionary(ViewData)
   form("FormAction") = "Search"
   form("FormMethod") = "get"
   Html.RenderPartial("_ActionForm", Nothing, form) %>
