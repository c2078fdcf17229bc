<%@ Page Title="Group rights" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Group rights</h2>
    <form method="get" action="<%= Url.Action("Index") %>">
        <label for="groupName">Group</label> <%= Html.TextBox("groupName") %>
        <input type="submit" value="Show rights" />
    </form>
</asp:Content>
