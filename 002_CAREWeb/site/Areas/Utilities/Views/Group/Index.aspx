<%@ Page Title="Groups" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Groups</h2>
    <form data-call method="get" action="<%= Url.Action("NewGroup") %>"><input type="submit" value="New group" /></form>
    <form data-call method="get" action="<%= Url.Action("CopyGroupRights") %>"><input type="submit" value="Copy group rights" /></form>
    <p><%= Html.ActionLink("Security", "Index", "Security") %></p>
</asp:Content>
