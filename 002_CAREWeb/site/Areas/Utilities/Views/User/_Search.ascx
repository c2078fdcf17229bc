<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<form data-call novalidate="novalidate" method="get" action="<%= Url.Action("Search", "User") %>">
    <label for="Name">Name</label> <%= Html.TextBox("Name") %>
    <label for="UserName">Logon</label> <%= Html.TextBox("UserName") %>
    <input type="submit" value="Search" />
</form>
