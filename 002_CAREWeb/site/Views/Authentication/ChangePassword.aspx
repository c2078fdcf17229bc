<%@ Page Title="Change password" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.User)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Change password</h2>
    <% If ViewData("ForcePassWordChange") Then %>
    <p class="notice" id="forcechange">Your password has expired or must be changed before you continue.</p>
    <% End If %>
    <% If ViewData("RequireStrongPswd") Then %>
    <p>The new password must be a strong password.</p>
    <% End If %>
    <form method="post" action="<%= Url.Action("ChangePassword", "Authentication", New With {.Area = ""}) %>"
          data-checks='[{"url":"<%= Url.Action("ValidateCurrentPassword", "Authentication", New With {.Area = ""}) %>","get":true,"flag":"result","ok":true,"message":"The current password is not correct."}]'>
        <input type="hidden" name="UserID" value="<%= Model.ID %>" />
        <p>User name: <%= Html.Encode(Model.Logon) %></p>
        <p><label for="CurentPassword">Current password</label> <input type="password" id="CurentPassword" name="CurentPassword" /></p>
        <p><label for="Password">New password</label> <input type="password" id="Password" name="Password" /></p>
        <p><input type="submit" value="Change password" /></p>
    </form>
    <p class="version">Version <%= Html.Encode(TempData("Version")) %></p>
</asp:Content>
