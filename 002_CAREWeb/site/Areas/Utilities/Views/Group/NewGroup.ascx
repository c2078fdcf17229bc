<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A new group: its name is refused where another group (GroupExists) or a role (RoleExits) has it. --%>
<h3>New group</h3>
<form data-call method="post" action="<%= Url.Action("NewGroup") %>" data-checks='[{"url":"<%= Url.Action("GroupExists") %>","get":true,"with":{"Id":"=0"},"message":"A group of that name exists."},{"url":"<%= Url.Action("RoleExits") %>","get":true,"with":{"roleName":"groupName"},"message":"A role of that name exists."}]'>
    <label for="groupName">Name</label> <%= Html.TextBox("groupName") %>
    <label><%= Html.CheckBox("DisplayLicenseExpirationNotice", False) %> Display license expiration notice</label>
    <input type="submit" value="Add group" />
</form>
