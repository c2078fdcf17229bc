<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<h3>Copy group rights</h3>
<form data-call method="post" action="<%= Url.Action("CopyGroupRights", "Group", New With {.area = "Security"}) %>">
    <label for="groupNameFrom">From</label> <%= Html.DropDownList("groupNameFrom", CType(ViewData("GroupsFrom"), SelectList)) %>
    <label for="groupNameTo">To</label> <%= Html.DropDownList("groupNameTo", CType(ViewData("GroupsTo"), SelectList)) %>
    <input type="submit" value="Copy rights" />
</form>
