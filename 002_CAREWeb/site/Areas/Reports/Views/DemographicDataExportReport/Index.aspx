<%@ Page Title="Demographic Data Export" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Demographic Data Export</h2>
    <% Html.RenderPartial("ReportCriteria", "Export DivisionID ProviderID ClassroomID ProgramGroupID ProgramID ScheduleEffectiveDateFrom ScheduleEffectiveDateTo isExcelExport=1:CSV|2:Text") %>
</asp:Content>
