<%@ Page Title="Stage 1 Invoicing" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Stage 1 Invoicing</h2>
    <% For Each report In {"DisplayMasterListReport", "DisplayAuthorizationErrorsReport", "DisplayNameDiscrepanciesReport", "DisplayMonthlyActivityOAReport", "DisplayMonthlyActivityDPPReport"} %>
    <h3><%= report.Substring(7).Replace("Report", "") %></h3>
    <% Html.RenderPartial("ReportCriteria", report & " DivisionID StartDate StopDate isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
    <% Next %>
</asp:Content>
