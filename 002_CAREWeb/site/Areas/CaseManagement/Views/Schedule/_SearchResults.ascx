<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.Schedule))" %>
<table>
<tr><th>Schedule</th><th>Child</th><th>Provider</th><th>Start</th><th>Stop</th></tr>
<% For Each s In Model %>
<tr><td><%= Html.ActionLink(CStr(s.ID), "Show", "Schedule", New With {.id = s.ID}, Nothing) %></td><td><%= s.ChildID %></td><td><%= s.ProviderID %></td><td><%= s.StartDate %></td><td><%= s.StopDate %></td></tr>
<% Next %>
</table>
