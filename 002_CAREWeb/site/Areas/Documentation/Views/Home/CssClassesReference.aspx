<%@ Page Title="CSS classes reference" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CSS classes reference</h2>
    <p><%= Html.ActionLink("Documentation", "Index") %></p>
</asp:Content>
