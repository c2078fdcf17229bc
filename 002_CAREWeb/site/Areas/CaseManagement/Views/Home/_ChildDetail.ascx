<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The schedules of a child found on the dashboard. --%>
<% Html.RenderPartial("_ResultRows", ViewData("Schedules")) %>
