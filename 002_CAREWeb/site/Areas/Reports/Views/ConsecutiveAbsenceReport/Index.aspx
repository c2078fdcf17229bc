<%@ Page Title="Consecutive Absences" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Consecutive Absences</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID ProviderID ClassroomID ProgramGroupID ProgramID StartDate StopDate ConsecutiveEnrolledDaysAbsentCount DataSource=1:Current|2:Archive isExcelExport*1:Excel_landscape|2:Excel_portrait >ExportDisplayReport:Export") %>
</asp:Content>
