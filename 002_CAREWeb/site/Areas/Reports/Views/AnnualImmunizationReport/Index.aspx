<%@ Page Title="Annual Immunization Report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Annual Immunization Report</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ReportFormat=1:Report|2:Worksheet DivisionID~0 SpecialistID ProgramID ProviderID ClassroomID StartDate StopDate Confidential? isExcelExport*1:CSV|2:Word") %>
</asp:Content>
