<%@ Page Title="Users" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Users</h2>
    <p><%= Html.ActionLink("Add user", "Add") %></p>
    <% Html.RenderAction("ShowSearch") %>
</asp:Content>
