<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage" %>
<h3><%= Html.Encode(ViewData("ProviderName")) %> (<%= ViewData("ProviderID") %>), <%= CDate(ViewData("StartDate")).ToString("MM/dd/yyyy") %> - <%= CDate(ViewData("StopDate")).ToString("MM/dd/yyyy") %></h3>
<p>Classrooms: <% For Each c In CType(ViewData("providerClassrooms"), IEnumerable) %><%= Html.Encode(c.name) %> (<%= c.id %>) <% Next %></p>
<table><tr><th>Child</th><th>Name</th><th>Program</th><th>Hours submitted</th><th>Entered</th></tr>
<% For Each c In CType(ViewData("ChildListing"), IEnumerable) %>
    <tr class="child"><td><%= c.id %></td><td><%= Html.Encode(c.name) %></td><td><%= Html.Encode(c.programName) %></td><td><%= c.TotalHours %></td><td><%= c.AttendanceEntered %></td></tr>
<% Next %>
</table>
