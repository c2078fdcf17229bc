<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The children a provider found on the dashboard cares for. --%>
<% Html.RenderPartial("_ResultRows", ViewData("Children")) %>
