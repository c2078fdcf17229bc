<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- One school-hours record: its name and each weekday's hours. --%>
<% Dim fields = New ViewDataDictionary(ViewData)
   fields("FieldsReadOnly") = True
   Html.RenderPartial("_Fields", Model, fields) %>
