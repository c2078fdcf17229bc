<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.User))" %>
<table id="SearchResults">
    <tr><th>Logon</th><th>Name</th><th>Group</th><th>Inactive</th></tr>
    <% For Each u In Model %>
    <tr><td><%= Html.ActionLink(u.Logon, "Show", "User", New With {.id = u.ID}, Nothing) %></td><td><%= Html.Encode(u.LastName & ", " & u.FirstName) %></td>
        <td><%= Html.Encode(If(u.Group IsNot Nothing, u.Group.Name, "")) %></td><td><%= u.Inactive %></td></tr>
    <% Next %>
</table>
