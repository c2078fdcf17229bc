<%@ Page Title="User" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.User)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>User <%= Html.Encode(Model.Logon) %></h2>
    <form method="post" action="<%= Url.Action("Update", New With {.id = Model.ID}) %>" data-checks='[{"url":"<%= Url.Action("UserExists") %>","get":true,"with":{"logon":"Logon","id":"UserID"},"message":"The username is already in use."}]'>
        <input type="hidden" name="UserID" value="<%= Model.ID %>" />
        <input type="hidden" name="InitialLogon" value="<%= Html.AttributeEncode(Model.Logon) %>" />
        <input type="hidden" name="DivisionID_Criteria" value="<%= Model.DivisionID %>" />
        <% Html.RenderPartial("_UserFields", Model) %>
        <p><label><%= Html.CheckBox("IsLockedOut", CBool(If(ViewData("IsLockedOut"), False))) %> Locked out</label></p>
        <input type="submit" value="Save" />
    </form>
    <p><% If ViewData("ShowAllowedDivision") Is Nothing OrElse ViewData("ShowAllowedDivision").CanView Then %><%= Html.ActionLink("Divisions", "DivisionSelector", New With {.userID = Model.ID}) %> |<% End If %>
       <% If ViewData("UserRestrictedRightsObj") Is Nothing OrElse ViewData("UserRestrictedRightsObj").CanView Then %><%= Html.ActionLink("Restricted rights", "RestrictRightsSelector", New With {.userID = Model.ID}) %> |<% End If %>
       <%= Html.ActionLink("Users", "Index") %></p>
    <h3>Locked records</h3>
    <table id="LockedProcesses">
        <tr><th>Item</th><th></th></tr>
        <% For Each l As CAREData.UserSecurity_LockedProcessesItem In If(ViewData("LockedProcesses"), New List(Of CAREData.UserSecurity_LockedProcessesItem)) %>
        <tr><td><%= Html.Encode(l.Item) %></td>
            <td><form data-call method="post" action="<%= Url.Action("DeleteLock") %>"><input type="hidden" name="Items" value="<%= Html.AttributeEncode(l.Item) %>" />
                <input type="hidden" name="SelectedUserID" value="<%= Model.ID %>" /><input type="submit" value="Unlock" /></form></td></tr>
        <% Next %>
    </table>
</asp:Content>
