<%@ Page Title="Report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Report</h2>
    <p><%= Html.Encode(If(ViewData("ErrorSummary"), TempData("notice"))) %></p>
    <% Html.RenderPartial("ReportCriteriaErrors") %>
</asp:Content>
