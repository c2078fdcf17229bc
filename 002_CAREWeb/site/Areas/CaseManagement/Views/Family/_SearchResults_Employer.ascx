<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.SearchEmployerResult))" %>
<table class="searchresults">
    <tr><th>ID</th><th>Employer</th><th>Industry type</th></tr>
    <% For Each e In Model %>
    <tr><td><%= e.Employer_ID %></td><td><%= Html.Encode(e.Employer) %></td><td><%= e.IndustryTypeID %></td></tr>
    <% Next %>
</table>
<p><%= Model.Count %> employers found.</p>
