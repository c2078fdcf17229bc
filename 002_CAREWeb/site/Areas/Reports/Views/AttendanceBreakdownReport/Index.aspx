<%@ Page Title="Attendance Breakdown" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Attendance Breakdown</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport StartDate StopDate DivisionID~0 SpecialistID ProviderID ClassroomID ProgramGroupID ProgramID DataSource=1:Current|2:Archive isExcelExport*1:CSV|2:Word") %>
</asp:Content>
