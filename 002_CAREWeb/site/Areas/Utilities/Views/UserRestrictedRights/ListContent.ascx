<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.UserRestrictedRightsItem))" %>
<table id="RestrictedRights">
    <tr><th>Name</th><th>Kind</th><th>View</th><th>Add</th><th>Edit</th><th>Delete</th><th>Notes</th><th></th></tr>
    <% For Each r In Model %>
    <tr><td><%= Html.ActionLink(If(r.Name, "(none)"), "RightsEdit", "UserRestrictedRights", New With {.UserID = r.UserID, .ObjectTypeID = r.ObjectTypeID, .ID = r.ID}, Nothing) %></td>
        <td><%= If(r.ObjectTypeID = 0, "Family", "Provider") %> <%= r.ID %></td><td><%= r.CanView %></td><td><%= r.CanAdd %></td><td><%= r.CanEdit %></td><td><%= r.CanDelete %></td>
        <td><%= Html.Encode(r.Notes) %></td>
        <td><form data-call method="post" action="<%= Url.Action("RightsDelete", "UserRestrictedRights") %>"><input type="hidden" name="UserID" value="<%= r.UserID %>" />
            <input type="hidden" name="ObjectTypeID" value="<%= r.ObjectTypeID %>" /><input type="hidden" name="ID" value="<%= r.ID %>" /><input type="submit" value="Delete" /></form></td></tr>
    <% Next %>
</table>
