<%@ Page Title="Provider Payment Request" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Payment Request</h2>
    <% Dim fields = " StartMonth StartYear StopMonth StopYear DivisionID~0 ProviderID ProviderAPID ProviderNameFrom ProviderNameTo ProviderTypeID FamilyID FamilyNameFrom FamilyNameTo ChildID ChildNameFrom ChildNameTo ScheduleID ProgramID AttendanceSheetIDFrom AttendanceSheetIDTo Variable=2:All|1:Variable|0:Not_variable MultipleSites=2:All|1:Multiple_sites|0:One_site Paperless=2:All|1:Paperless|0:Paper ProviderAddress=1:Main|2:Mailing IncludePreviouslyPrinted? GenerateHistory?" %>
    <% ' History is generated only by a user with the right to it.
       If ViewData("GenIDStatSecurityObj") IsNot Nothing AndAlso Not ViewData("GenIDStatSecurityObj").CanView Then fields = fields.Replace(" GenerateHistory?", "") %>
    <% ViewData("ProviderAddressDefault") = ViewData("DefaultPVAddress") %>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport" & fields & " isExcelExport*1:CSV|2:Excel") %>
    <h3>Count</h3>
    <% Html.RenderPartial("ReportCriteria", "Count()" & fields) %>
    <h3>Count by provider</h3>
    <p><%= Html.ActionLink("Count by provider page", "CountByProvider") %></p>
    <% Html.RenderPartial("ReportCriteria", "PrintCountByProviderReport" & fields) %>
</asp:Content>
