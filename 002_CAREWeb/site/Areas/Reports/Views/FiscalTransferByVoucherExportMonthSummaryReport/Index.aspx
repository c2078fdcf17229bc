<%@ Page Title="Fiscal Transfer by Voucher Export Month" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Fiscal Transfer by Voucher Export Month</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 DataSource=1:Current|2:Archive VoucherIDFrom~0 VoucherIDTo~0 TransferDateFrom TransferDateTo ProgramIDFrom~0 ProgramIDTo~0 isExcelExport*1:CSV") %>
</asp:Content>
