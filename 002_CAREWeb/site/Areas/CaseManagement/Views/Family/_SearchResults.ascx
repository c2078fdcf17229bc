<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.SearchFamilyResult))" %>
<table class="searchresults">
    <tr><th>ID</th><th>Primary parent</th><th>Secondary parent</th><th>Case number</th><th>Address</th><th>City</th><th>Term date</th><th>Division</th><th>Specialist</th></tr>
    <% For Each f In Model %>
    <tr><td><%= Html.ActionLink(f.ID.ToString(), "Show", "Family", New With {.Area = "CaseManagement", .id = f.ID}, Nothing) %></td>
        <td><%= Html.Encode(f.PrimaryLastName & ", " & f.PrimaryFirstName) %></td>
        <td><%= Html.Encode(f.SecondaryLastName & If(f.SecondaryFirstName Is Nothing, "", ", " & f.SecondaryFirstName)) %></td>
        <td><%= Html.Encode(f.CaseNumber) %></td><td><%= Html.Encode(f.Address1) %></td><td><%= Html.Encode(f.City) %></td>
        <td><%= If(f.TermDate.HasValue, f.TermDate.Value.ToShortDateString(), "") %></td><td><%= Html.Encode(f.Division) %></td>
        <td><%= Html.Encode(f.SpecialistFirstName & " " & f.SpecialistLastName) %></td></tr>
    <% Next %>
</table>
<p><%= Model.Count %> families found.</p>
