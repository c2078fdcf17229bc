<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<h3>Copy group rights</h3>
<form data-call method="post" action="<%= Url.Action("CopyGroupRights") %>">
    <label for="GroupsFrom">From</label> <%= Html.DropDownList("GroupsFrom", CType(ViewData("GroupsFrom"), SelectList)) %>
    <label for="GroupsTo">To</label> <%= Html.DropDownList("GroupsTo", CType(ViewData("GroupsTo"), SelectList)) %>
    <input type="submit" value="Copy rights" />
</form>
