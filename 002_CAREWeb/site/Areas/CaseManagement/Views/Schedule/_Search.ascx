<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<form method="get" action="<%= Url.Action("Search", "Schedule") %>">
    <label for="scheduleID">scheduleID</label> <%= Html.TextBox("scheduleID") %>
    <label for="childName">childName</label> <%= Html.TextBox("childName") %>
    <input type="submit" value="Search" />
</form>
