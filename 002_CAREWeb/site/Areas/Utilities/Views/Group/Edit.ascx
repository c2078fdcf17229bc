<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Group)" %>
<h3>Edit group</h3>
<form data-call method="post" action="<%= Url.Action("Edit") %>" data-checks='[{"url":"<%= Url.Action("GroupExists") %>","get":true,"with":{"groupName":"Name"},"message":"A group of that name exists."}]'>
    <input type="hidden" name="Id" value="<%= Model.ID %>" />
    <label for="Name">Name</label> <%= Html.TextBox("Name", Model.Name) %>
    <label><%= Html.CheckBox("DisplayLicenseExpirationNotice", Model.DisplayLicenseExpirationNotice) %> Display license expiration notice</label>
    <input type="submit" value="Save" />
</form>
