<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<h3>New user</h3>
<form data-call method="post" action="<%= Url.Action("NewUser", "Group", New With {.area = "Security"}) %>">
    <p><label for="Role">Group</label> <%= Html.TextBox("Role", Request("rolename")) %></p>
    <p><label for="UserName">Logon</label> <%= Html.TextBox("UserName") %> <label for="Password">Password</label> <%= Html.Password("Password") %></p>
    <p><label for="Firstname">First name</label> <%= Html.TextBox("Firstname") %> <label for="Lastname">Last name</label> <%= Html.TextBox("Lastname") %></p>
    <p><label><%= Html.CheckBox("ForcePasswordChange", True) %> Force password change</label>
       <label for="PasswordExpirationDays">Password expiration days</label> <%= Html.TextBox("PasswordExpirationDays", 0) %></p>
    <input type="submit" value="Add user" />
</form>
