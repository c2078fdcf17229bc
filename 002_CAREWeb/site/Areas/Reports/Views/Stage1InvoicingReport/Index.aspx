<%@ Page Title="Stage 1 Invoicing" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Stage 1 Invoicing</h2>
    <% ' The master list is always exported: its format is a choice, the first chosen (the others may print without one).
       For Each report In {"DisplayMasterListReport", "DisplayAuthorizationErrorsReport", "DisplayNameDiscrepanciesReport", "DisplayMonthlyActivityOAReport", "DisplayMonthlyActivityDPPReport"} %>
    <h3><%= report.Substring(7).Replace("Report", "") %></h3>
    <% Html.RenderPartial("ReportCriteria", report & " DivisionID StartDate StopDate isExcelExport" & If(report = "DisplayMasterListReport", "=", "*") & "1:Excel_landscape|2:Excel_portrait") %>
    <% Next %>
</asp:Content>
