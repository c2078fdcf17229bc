<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<h3>New group</h3>
<form data-call method="post" action="<%= Url.Action("NewGroup") %>">
    <label for="groupName">Name</label> <%= Html.TextBox("groupName") %>
    <label><%= Html.CheckBox("DisplayLicenseExpirationNotice", False) %> Display license expiration notice</label>
    <input type="submit" value="Add group" />
</form>
