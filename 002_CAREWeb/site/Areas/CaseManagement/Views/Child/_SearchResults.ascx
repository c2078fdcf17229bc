<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.SearchChildResult))" %>
<table>
<tr><th>ID</th><th>Name</th><th>Case number</th><th>Birth date</th><th>Family</th><th>Program</th></tr>
<% For Each c In Model %>
<tr><td><%= Html.ActionLink(CStr(c.ID), "Show", "Child", New With {.id = c.ID}, Nothing) %></td><td><%= Html.Encode(c.LastName & ", " & c.FirstName) %></td><td><%= Html.Encode(c.CaseNumber) %></td><td><%= c.BirthDate %></td><td><%= c.FamilyID %> <%= Html.Encode(c.FamilyLastName & ", " & c.FamilyFirstName) %></td><td><%= Html.Encode(c.CurrentProgramName) %></td></tr>
<% Next %>
</table>
