<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.User)" %>
<h3>User settings: <%= Html.Encode(Model.Logon) %></h3>
<%-- A logon that another user has is refused before the settings are saved (the users' UserExists). --%>
<form data-call method="post" action="<%= Url.Action("UserSettings", "Group", New With {.area = "Security"}) %>" data-checks='[{"url":"<%= Url.Action("UserExists", "User", New With {.area = "Utilities"}) %>","get":true,"with":{"logon":"Logon"},"message":"The username is already in use."}]'>
    <input type="hidden" name="id" value="<%= Model.ID %>" />
    <p><label for="Logon">Logon</label> <%= Html.TextBox("Logon", Model.Logon) %></p>
    <p><label for="ASPPassword">Password</label> <%= Html.Password("ASPPassword", ViewData("ASPPassword")) %></p>
    <p><label for="FirstName">First name</label> <%= Html.TextBox("FirstName", Model.FirstName) %>
       <label for="LastName">Last name</label> <%= Html.TextBox("LastName", Model.LastName) %></p>
    <p><label for="GroupID">Group</label> <%= Html.DropDownList("GroupID", New SelectList(CType(ViewData("Groups"), SelectList).Items, "ID", "Name", Model.GroupID)) %>
       <label for="DivisionID">Division</label> <%= Html.DropDownList("DivisionID", New SelectList(CType(ViewData("Divisions"), SelectList).Items, "ID", "Name", Model.DivisionID)) %>
       <label><%= Html.CheckBox("DivisionAdmin", Model.DivisionAdmin) %> Division administrator</label></p>
    <p><label for="PasswordDate">Password date</label> <%= Html.TextBox("PasswordDate", Model.PasswordDate.ToShortDateString()) %>
       <label for="PasswordExpirationDays">Password expiration days</label> <%= Html.TextBox("PasswordExpirationDays", Model.PasswordExpirationDays) %>
       <label><%= Html.CheckBox("ForcePasswordChange", Model.ForcePasswordChange) %> Force password change</label></p>
    <p><label><%= Html.CheckBox("Inactive", Model.Inactive) %> Inactive</label> <label><%= Html.CheckBox("LoggedIn", Model.LoggedIn) %> Signed in</label></p>
    <input type="submit" value="Save" />
</form>
<% Html.RenderPartial("~/Areas/Security/Views/Group/UserDivisions.ascx") %>
