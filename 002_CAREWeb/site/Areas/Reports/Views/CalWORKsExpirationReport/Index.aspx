<%@ Page Title="CalWORKs Expiration" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CalWORKs Expiration</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 SpecialistID CalWORKsStageID Year Month TerminationStatus EffectiveDate isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
