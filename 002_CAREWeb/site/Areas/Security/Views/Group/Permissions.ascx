<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<table id="Permissions">
    <tr><th>Object</th><th>View</th><th>Add</th><th>Edit</th><th>Delete</th></tr>
    <% For Each p In If(ViewData("Permissions"), New List(Of Object))
           Dim rights As New Dictionary(Of String, Boolean) From {{"View", p.View}, {"Add", p.Add}, {"Edit", p.Edit}, {"Delete", p.Delete}} %>
    <tr><td><%= Html.ActionLink(CStr(p.Name), "ObjectDescription", New With {.securityID = p.ID}) %></td>
        <% For Each r In rights %>
        <td><%= Html.ActionLink(If(r.Value, "Yes", "No"), "Update", New With {.checked = Not r.Value, .value = p.ID, .type = r.Key}) %></td>
        <% Next %>
    </tr>
    <% Next %>
</table>
