<%@ Page Title="Security" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Security</h2>
    <h3>License</h3>
    <form method="post" action="<%= Url.Action("UpdateLicense") %>">
        <label for="LicenseNo">License number</label> <%= Html.TextBox("LicenseNo", ViewData("LicenseNo")) %>
        <input type="submit" value="Update License" />
        <p>Expires: <span id="ExpirationDate"><%= Html.Encode(ViewData("ExpirationDate")) %></span> |
           Maximum active users: <span id="MaxActiveUsers"><%= Html.Encode(ViewData("MaxActiveUsers")) %></span> |
           Current active users: <span id="CurrentActiveUsers"><%= Html.Encode(ViewData("CurrentActiveUsers")) %></span></p>
    </form>
    <form data-call method="get" action="<%= Url.Action("MaxActiveUsersReached") %>"><input type="submit" value="Maximum active users reached?" /></form>
    <h3>Groups</h3>
    <% Dim shown As String = If(String.IsNullOrEmpty(Request.QueryString("groupName")), ViewData("Group"), Request.QueryString("groupName")) %>
    <form method="get" action="<%= Url.Action("Index") %>">
        <select name="groupName">
        <% For Each g As CAREData.Group In ViewData("Groups") %>
            <option value="<%= Html.AttributeEncode(g.Name) %>"<%= If(g.Name = shown, " selected=""selected""", "") %>><%= Html.Encode(g.Name) %></option>
        <% Next %>
        </select>
        <input type="submit" value="Show rights" />
    </form>
    <%-- The group's forms open in place (care.js shows the form that the action answers). --%>
    <form data-call method="get" action="<%= Url.Action("NewGroup", "Group") %>"><input type="submit" value="New group" /></form>
    <form data-call method="get" action="<%= Url.Action("CopyGroupRights", "Group") %>"><input type="submit" value="Copy group rights" /></form>
    <p><%= Html.ActionLink("Users", "Index", "User") %> | <%= Html.ActionLink("Group right criteria", "GroupRightCriteria") %></p>
    <% If shown = ViewData("Group") Then Html.RenderPartial("GroupPermissions") Else Html.RenderAction("Permissions", New With {.groupName = shown}) %>
</asp:Content>
