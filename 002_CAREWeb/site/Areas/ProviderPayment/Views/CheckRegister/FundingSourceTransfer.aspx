<%@ Page Title="Funding source transfer" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Funding source transfer</h2>
    <p><%= Html.ActionLink("Find the payments to transfer", "Index", "ProviderPaymentHistory") %></p>
</asp:Content>
