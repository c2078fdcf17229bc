<%@ Page Title="Billing Category Report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Billing Category Report</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport isExcelExport*1:CSV|2:Text") %>
</asp:Content>
