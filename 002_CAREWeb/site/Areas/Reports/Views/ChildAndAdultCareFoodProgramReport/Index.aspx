<%@ Page Title="Child and Adult Care Food Program" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Child and Adult Care Food Program</h2>
    <% Dim criteria = " DivisionID Month Year ProviderID SpecialistID ProgramID DataSource=1:Current|2:Archive ClaimingMethod=1:Standard|2:Fixed ExcludeHolidays? ExcludeProviderNonOperationalDays? HideEnrollmentCounts?" %>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport" & criteria & " isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
    <h3>Detail</h3>
    <% Html.RenderPartial("ReportCriteria", "DisplayDetailReport" & criteria) %>
</asp:Content>
