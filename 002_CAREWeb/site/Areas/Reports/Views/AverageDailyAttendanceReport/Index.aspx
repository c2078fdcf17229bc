<%@ Page Title="Average Daily Attendance" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Average Daily Attendance</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport StartDate! StopDate! DivisionID~0 SpecialistID ProviderID ClassroomID ProgramGroupID ProgramID  isExcelExport*1:CSV|2:Word") %>
</asp:Content>
