<%@ Page Title="Attendance Exceptions" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Attendance Exceptions</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport StartDate StopDate DivisionID~0 SpecialistID ProviderID ProgramGroupID ProgramID ClassroomID ProviderTypeID DailyHoursFrom DailyHoursTo WeeklyHoursFrom WeeklyHoursTo DailyVarianceFrom DailyVarianceTo AttendanceDaysFrom AttendanceDaysTo ManualEntriesFrom ManualEntriesTo ShowCriteria? isExcelExport*1:CSV|2:Word") %>
</asp:Content>
