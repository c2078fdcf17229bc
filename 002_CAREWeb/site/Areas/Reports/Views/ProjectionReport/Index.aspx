<%@ Page Title="Projection" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Projection</h2>
    <% Dim fields = " StartDate StopDate DivisionID~0 FamilyID~0 ChildID~0 ProgramID~0 ProgramGroupID~0 ScheduleID~0 ProviderID~0 SpecialistID~0"
       If CType(ViewData("ProjectionProcessSecurityObject"), CAREData.SecurityRight).CanView Then %>
    <h3>Process the projection</h3>
    <% Html.RenderPartial("ReportCriteria", "ProcessProjection()" & fields) %>
    <p><%= Html.ActionLink("Projection status", "Status") %></p>
    <% End If
       If ViewData("ShowPending") Then fields &= " PendingStartDate PendingStopDate" %>
    <h3>Report</h3>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport" & fields & " isExcelExport*1:Word|2:Excel") %>
    <h3>Export</h3>
    <% Html.RenderPartial("ReportCriteria", "ExportReport" & fields & " isExcelExport~1") %>
</asp:Content>
