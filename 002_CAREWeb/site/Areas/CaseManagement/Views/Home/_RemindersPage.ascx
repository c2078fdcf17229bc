<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- One page of reminders (a PaginatedList). --%>
<% Html.RenderPartial("_ResultRows", Model) %>
