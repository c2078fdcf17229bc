<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A new description's form, opened in place (OpenRMRDescription). --%>
<% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "OpenRMRDescription"}, {"FormMethod", "get"}, {"FormCall", True}}) %>
