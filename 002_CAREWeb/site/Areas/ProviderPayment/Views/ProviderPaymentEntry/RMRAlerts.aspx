<%@ Page Title="RMR notes" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>RMR notes</h2>
    <p><%= Html.ActionLink("Notes for this child and provider", "ListAlert", "ProviderPaymentRMRAlert", New With {.Area = "CaseManagement", .ChildID = ViewData("ChildID"), .ProviderID = ViewData("ProviderID"), .StartDate = ViewData("StartDate"), .StopDate = ViewData("StopDate")}, Nothing) %></p>
</asp:Content>
