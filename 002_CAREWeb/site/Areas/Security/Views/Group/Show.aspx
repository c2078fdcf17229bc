<%@ Page Title="Security" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Security</h2>
    <form data-call method="post" action="<%= Url.Action("UpdateLicense") %>">
        <label for="LicenseNo">License number</label> <%= Html.TextBox("LicenseNo", ViewData("LicenseNo")) %> <input type="submit" value="Update License" />
        <p>Expires: <%= Html.Encode(ViewData("ExpirationDate")) %> | Maximum active users: <%= Html.Encode(ViewData("MaxActiveUsers")) %> |
           Current active users: <%= Html.Encode(ViewData("CurrentActiveUsers")) %></p>
    </form>
    <form method="get" action="<%= Url.Action("Show") %>">
        <select name="rolename">
        <% For Each g As CAREData.Group In ViewData("Roles") %>
            <option<%= If(g.Name = ViewData("Role"), " selected=""selected""", "") %>><%= Html.Encode(g.Name) %></option>
        <% Next %>
        </select> <input type="submit" value="Show" />
    </form>
    <%-- The forms open in place (care.js shows the form that the action answers). --%>
    <form data-call method="get" action="<%= Url.Action("NewUser") %>"><input type="hidden" name="rolename" value="<%= Html.AttributeEncode(ViewData("Role")) %>" /><input type="submit" value="New user" /></form>
    <form data-call method="get" action="<%= Url.Action("NewGroup") %>"><input type="submit" value="New group" /></form>
    <form data-call method="get" action="<%= Url.Action("CopyGroupRights") %>"><input type="submit" value="Copy group rights" /></form>
    <form data-call method="post" action="<%= Url.Action("GrantAll") %>"><input type="hidden" name="RoleName" value="<%= Html.AttributeEncode(ViewData("Role")) %>" /><input type="submit" value="Grant all" /></form>
    <form data-call method="post" action="<%= Url.Action("RevokeAll") %>"><input type="hidden" name="RoleName" value="<%= Html.AttributeEncode(ViewData("Role")) %>" /><input type="submit" value="Revoke all" /></form>
    <form data-call method="post" action="<%= Url.Action("DeleteGroup") %>"><input type="hidden" name="rolename" value="<%= Html.AttributeEncode(ViewData("Role")) %>" /><input type="submit" value="Delete group" /></form>
    <h3>Users</h3>
    <ul>
    <% For Each u In ViewData("users") %>
        <li><form data-call method="get" action="<%= Url.Action("UserSettings") %>"><input type="hidden" name="id" value="<%= u.UserID %>" /><input type="submit" value="<%= Html.AttributeEncode(u.Username) %>" /></form></li>
    <% Next %>
    </ul>
    <h3>Rights</h3>
    <% Html.RenderPartial("Permissions") %>
</asp:Content>
