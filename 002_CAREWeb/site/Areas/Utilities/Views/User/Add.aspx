<%@ Page Title="Add user" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.User)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add user</h2>
    <%-- A logon that another user has is refused before the user is saved (UserExists). --%>
    <form method="post" action="<%= Url.Action("Create") %>" data-checks='[{"url":"<%= Url.Action("UserExists") %>","get":true,"with":{"logon":"Logon","id":"=0"},"message":"The username is already in use."}]'>
        <% Html.RenderPartial("_UserFields", Model) %>
        <p><label for="Password">Password</label> <%= Html.Password("Password") %>
           strength <span data-fill="<%= Url.Action("PasswordStrength") %>" data-get data-key="pswdStrength" data-on="Password" data-with='{"password":"Password"}'></span>
           <% If ViewData("RequireStrongPswd") Then %>(a strong password is required)<% End If %></p>
        <input type="submit" value="Add" />
    </form>
</asp:Content>
