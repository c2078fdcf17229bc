<%@ Page Title="Provider Payment Statistical Export" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Payment Statistical Export</h2>
    <% Html.RenderPartial("ReportCriteria", "Export DivisionID DataSource=0:Current|2:Archive ProgramID ProgramGroupID ProviderTypeID ChildAgeFrom ChildAgeTo ServiceDateFrom ServiceDateTo VoucherDateFrom VoucherDateTo IncludeFamilyFee? FileName~ProviderPaymentStatisticalExport.csv isExcelExport=1:CSV|2:Word &ExportHasData:No_data_to_export.") %>
</asp:Content>
