<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Search results; each ID opens the record. --%>
<ul>
<% For Each r In Model %>
    <li><%= Html.ActionLink(CStr(r.ID), "Show", "Family", New With {.Area = "CaseManagement", .id = r.ID}, Nothing) %></li>
<% Next %>
</ul>
<% Html.RenderPartial("_ResultRows", Model) %>
