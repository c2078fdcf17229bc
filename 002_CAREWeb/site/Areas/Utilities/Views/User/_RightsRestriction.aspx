<%@ Page Title="Restricted rights" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Restricted rights of <%= Html.Encode(ViewData("FirstName") & " " & ViewData("LastName")) %></h2>
    <p><%= Html.ActionLink("Add a restricted right", "RightsAdd", "UserRestrictedRights", New With {.UserID = ViewData("UserID")}, Nothing) %></p>
    <% Html.RenderAction("RightsListContent", "UserRestrictedRights", New With {.UserID = ViewData("UserID")}) %>
</asp:Content>
