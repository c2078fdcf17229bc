<%@ Page Title="Restricted rights" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Restricted rights</h2>
    <p><%= Html.ActionLink("Add", "RightsAdd", New With {.UserID = ViewData("UserID")}) %></p>
    <% Html.RenderAction("RightsListContent", New With {.UserID = ViewData("UserID")}) %>
</asp:Content>
