<%@ Page Title="A/R Aging" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>A/R Aging</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 FamilyID ProgramGroupID ProgramID ProviderID SpecialistID EffectiveDate! GroupBy=0:Family|1:Specialist DataSource=1:Current|2:Archive AgingCategory FamilyTermDateFrom FamilyTermDateTo ShowTerminated? FamilyBalance? TANF? Void? IncludeInactive? Language Summary? isExcelExport*1:CSV|2:Word >ExportDisplayReport:Export") %>
</asp:Content>
