<%@ Page Title="Enrollment Activity" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Enrollment Activity</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID ProgramGroupID ProgramID ProviderID ClassroomID SpecialistID StartDate StopDate isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
