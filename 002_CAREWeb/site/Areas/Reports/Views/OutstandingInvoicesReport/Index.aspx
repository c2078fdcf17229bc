<%@ Page Title="Outstanding Invoices" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Outstanding Invoices</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ProviderID ProgramID SpecialistID Year Month isExcelExport*1:CSV|2:Excel >ExportReport:Export") %>
</asp:Content>
