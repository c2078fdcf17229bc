<%@ Page Title="Enhanced Referral Listing" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Enhanced Referral Listing</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport Month Year isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
