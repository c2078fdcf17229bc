<%@ Page Title="Attendance Summary" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Attendance Summary</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport StartDate StopDate DivisionID~0 SpecialistID ProviderID ClassroomID ProgramGroupID ProgramID  isExcelExport*1:CSV|2:Word") %>
</asp:Content>
