<%@ Page Title="Attendance Sheet Status" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Attendance Sheet Status</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 FamilyID ChildID ProgramID SpecialistID ProviderID ProviderAPID ProviderSpecialistID TimeSheetStatusIDList%AttendanceSheetStatus TimeSheetStatusIDIsNotList%AttendanceSheetStatus PaymentTechnicianIDList%PaymentTech AttendanceSheetIDFrom AttendanceSheetIDTo UserID SortBy~1 StatusStartDate StatusStopDate ServiceStartDate ServiceStopDate CurrentStatus? isExcelExport*1:CSV|2:Word") %>
</asp:Content>
