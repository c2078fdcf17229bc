<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<% Html.RenderPartial("_FamilySchedule", Model) %>
