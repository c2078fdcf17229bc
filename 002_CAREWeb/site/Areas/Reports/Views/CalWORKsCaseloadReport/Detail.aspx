<%@ Page Title="CalWORKs Caseload Detail" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CalWORKs Caseload Detail Listing</h2>
    <% Dim fields = " DivisionID Year Month DataSource IncludeChildrenOnLOA LimitByChildTermDate LimitByFamilyTermDate RequireActiveSchedule DetailCheck1? DetailCheck2? DetailCheck3?" %>
    <% Html.RenderPartial("ReportCriteria", "DisplayDetailReport" & fields) %>
    <h3>Export</h3>
    <% Html.RenderPartial("ReportCriteria", "ExportDetailReport" & fields) %>
</asp:Content>
