<%@ Page Title="Attendance vs Enrollment" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Attendance vs Enrollment</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport StartDate StopDate DivisionID~0 FamilyID ChildID ChildAgeFrom ChildAgeTo SpecialNeedID AbsenceTypeID ProviderID ClassroomID ProgramGroupID ProgramID DisplayAdjustmentFactors=0:None|1:CDNFS_8501|2:CDNFS_9500 GroupByProgram? Summary? isExcelExport*1:CSV|2:Word") %>
</asp:Content>
