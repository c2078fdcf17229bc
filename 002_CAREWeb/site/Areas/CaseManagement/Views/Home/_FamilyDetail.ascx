<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Family)" %>
<%-- The children of a family found on the dashboard. --%>
<ul>
<% For Each c As CAREData.Child In ViewData("Children") %>
    <li><%= Html.ActionLink(c.FirstName & " " & c.LastName, "Show", "Child", New With {.Area = "CaseManagement", .id = c.ID}, Nothing) %></li>
<% Next %>
</ul>
