<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- One anti-forgery token for all the rights' forms: under Mono each call, before the cookie is set, sets a new cookie that only its own form's token matches. --%>
<% Dim token = Html.AntiForgeryToken() %>
<table id="Permissions">
    <tr><th>Object</th><th>View</th><th>Add</th><th>Edit</th><th>Delete</th></tr>
    <% For Each p In If(ViewData("Permissions"), New List(Of Object))
           Dim rights As New Dictionary(Of String, Boolean) From {{"View", p.View}, {"Add", p.Add}, {"Edit", p.Edit}, {"Delete", p.Delete}} %>
    <tr><td><form data-call method="get" action="<%= Url.Action("ObjectDescription") %>"><input type="hidden" name="securityID" value="<%= p.ID %>" /><input type="submit" value="<%= Html.AttributeEncode(p.Name) %>" /></form></td>
        <% For Each r In rights %>
        <td><form data-call method="post" action="<%= Url.Action("Update") %>"><%= token %><input type="hidden" name="checked" value="<%= Not r.Value %>" /><input type="hidden" name="value" value="<%= p.ID %>" /><input type="hidden" name="type" value="<%= r.Key %>" /><input type="submit" value="<%= If(r.Value, "Yes", "No") %>" /></form></td>
        <% Next %>
    </tr>
    <% Next %>
</table>
