<%@ Page Title="RMR Exception" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>RMR Exception</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID SpecialistID EffectiveDate RMRComparison=1:Rates_with_a_market_rate|2:All_rates isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
