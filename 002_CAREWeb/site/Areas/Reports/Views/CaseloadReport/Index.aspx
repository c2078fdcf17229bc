<%@ Page Title="Caseload" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Caseload</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 SpecialistID ProviderID ClassroomID ProgramGroupID ProgramID ZipCodeGroupID ChildAgeFrom ChildAgeTo ScheduleStartDateFrom ScheduleStartDateTo ScheduleStopDateFrom ScheduleStopDateTo CertStartDateFrom CertStartDateTo CertStopDateFrom CertStopDateTo EffectiveDateFrom EffectiveDateTo ProgramEffectiveDateFrom ProgramEffectiveDateTo EnrollmentStopDateFrom EnrollmentStopDateTo GroupBy~1 Variable IncludeTerminatedChildren? ShowPrimarySpecialist? ShowChildren? ShowSchedule? Summary? PageBreakByGroup? ShowCriteria? isExcelExport*1:CSV|2:Word") %>
</asp:Content>
