<%@ Page Title="Family Fee Listing" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Listing</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 SpecialistID~0 ProgramGroupID~0 ProgramID~0 ProviderID~0 ClassroomID~0 StartDate StopDate FamilyFeeBillingStatus=0:All|1:Billed FamilyStatusID=0:All|1:Active ShowActiveChildren? ShowScheduleData? ShowCriteria? ExcludeLOA? IncludeWaivedFee? isExcelExport*1:Word|2:Excel >ExportReport:Export") %>
</asp:Content>
