<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<table>
<tr><th>Child</th><th>Age</th><th>Program</th><th>Stop date</th><th>Regular full-time</th><th>Specialist</th></tr>
<% If Model IsNot Nothing Then %><% For Each c In Model %>
<tr><td><%= Html.ActionLink(c.ChildID & " " & c.ChildName, "Show", "Child", New With {.id = c.ChildID}, Nothing) %></td><td><%= c.ChildAge %></td><td><%= Html.Encode(c.ProgramCode) %></td><td><%= c.StopDate %></td><td><%= c.RegFullTimeRate %></td><td><%= Html.Encode(c.FamilySpecialistName) %></td></tr>
<% Next %><% End If %>
</table>
