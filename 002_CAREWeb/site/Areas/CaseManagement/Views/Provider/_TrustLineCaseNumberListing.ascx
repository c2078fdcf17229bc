<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.ProviderCaseNumberHistoryItem))" %>
<p>Case numbers (<%= ViewData("Count") %>):</p>
<table>
<tr><th>Family</th><th>Primary</th><th>Case number</th><th>Child</th></tr>
<% For Each h In Model %>
<tr><td><%= h.FamilyID %></td><td><%= Html.Encode(h.PrimaryLastName & ", " & h.PrimaryFirstName) %></td><td><%= Html.Encode(h.CaseNumber) %></td><td><%= h.Child %> <%= Html.Encode(h.LastName & ", " & h.FirstName) %></td></tr>
<% Next %>
</table>
