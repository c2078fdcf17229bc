<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.ObjectControlProperty))" %>
<table id="Properties">
    <tr><th>Property</th><th>Value</th><th></th></tr>
    <% For Each p In Model %>
    <tr><td><%= Html.ActionLink(p.Property.Name, "Show", "CustomProperties", New With {.ObjectControlID = p.ObjectControlID, .ObjectControlPropertyID = p.ID}, Nothing) %></td>
        <td><%= Html.Encode(p.Value) %></td>
        <td><%= Html.ActionLink("Edit", "Edit", "CustomProperties", New With {.ObjectControlID = p.ObjectControlID, .ObjectControlPropertyID = p.ID}, Nothing) %>
            <form data-call method="post" action="<%= Url.Action("Delete", "CustomProperties") %>"><input type="hidden" name="ObjectControlID" value="<%= p.ObjectControlID %>" />
            <input type="hidden" name="ObjectControlPropertyID" value="<%= p.ID %>" /><input type="submit" value="Delete" /></form>
            <form data-call method="get" action="<%= Url.Action("SystemProperty", "CustomProperties") %>"><input type="hidden" name="ObjectControlPropertyID" value="<%= p.ID %>" /><input type="submit" value="System property?" /></form></td></tr>
    <% Next %>
</table>
