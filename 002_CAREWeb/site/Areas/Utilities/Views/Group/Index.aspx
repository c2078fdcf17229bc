<%@ Page Title="Groups" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Groups</h2>
    <p><%= Html.ActionLink("New group", "NewGroup") %> | <%= Html.ActionLink("Copy group rights", "CopyGroupRights") %> | <%= Html.ActionLink("Security", "Index", "Security") %></p>
</asp:Content>
