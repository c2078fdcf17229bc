<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<% Dim grp As CAREData.Group = CType(ViewData("Groups"), List(Of CAREData.Group)).FirstOrDefault(Function(g) g.Name = ViewData("Group")) %>
<div id="GroupPermissions">
    <h3>Group <%= Html.Encode(ViewData("Group")) %></h3>
    <% If grp IsNot Nothing Then %>
    <form data-call method="get" action="<%= Url.Action("Edit", "Group") %>"><input type="hidden" name="Id" value="<%= grp.ID %>" /><input type="submit" value="Edit group" /></form>
    <form data-call method="post" action="<%= Url.Action("DeleteGroup") %>"><input type="hidden" name="id" value="<%= grp.ID %>" /><input type="submit" value="Delete group" /></form>
    <% End If %>
    <form data-call method="post" action="<%= Url.Action("GrantAll") %>"><input type="hidden" name="groupName" value="<%= Html.AttributeEncode(ViewData("Group")) %>" /><input type="submit" value="Grant all" /></form>
    <form data-call method="post" action="<%= Url.Action("RevokeAll") %>"><input type="hidden" name="groupName" value="<%= Html.AttributeEncode(ViewData("Group")) %>" /><input type="submit" value="Revoke all" /></form>
    <h4>Users</h4>
    <table>
        <tr><th>Logon</th><th>Name</th><th></th></tr>
        <% For Each u As CAREData.UserRepository.UserByRole In If(ViewData("Users"), New List(Of CAREData.UserRepository.UserByRole)) %>
        <tr><td><form data-call method="get" action="<%= Url.Action("UserSettings") %>"><input type="hidden" name="id" value="<%= u.ID %>" /><input type="submit" value="<%= Html.AttributeEncode(u.Logon) %>" /></form></td><td><%= Html.Encode(u.LastName & ", " & u.FirstName) %></td>
            <td><form data-call method="post" action="<%= Url.Action("DeleteUser") %>"><input type="hidden" name="id" value="<%= u.ID %>" /><input type="submit" value="Delete user" /></form></td></tr>
        <% Next %>
    </table>
    <h4>Rights</h4>
    <table>
        <tr><th>Object</th><th>View</th><th>Add</th><th>Edit</th><th>Delete</th></tr>
        <% For Each p In If(ViewData("Permissions"), New List(Of Object))
               Dim rights As New Dictionary(Of String, Boolean) From {{"View", p.View}, {"Add", p.Add}, {"Edit", p.Edit}, {"Delete", p.Delete}} %>
        <tr><td title="<%= Html.AttributeEncode(p.Description) %>"><%= Html.Encode(p.Name) %></td>
            <% For Each r In rights %>
            <td><form method="post" action="<%= Url.Action("ToggleProperty") %>">
                <input type="hidden" name="ObjectID" value="<%= p.ObjectID %>" /><input type="hidden" name="propertyType" value="<%= r.Key %>" />
                <input type="hidden" name="GroupID" value="<%= If(grp IsNot Nothing, grp.ID, 0) %>" />
                <input type="submit" value="<%= If(r.Value, "Yes", "No") %>" /></form></td>
            <% Next %>
        </tr>
        <% Next %>
    </table>
</div>
