<%@ Page Title="Fiscal Voucher Export and Transfer" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Fiscal Voucher Export and Transfer</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 DataSource=1:Current|2:Archive VoucherIDFrom~0 VoucherIDTo~0 ProgramID~0 StartDate StopDate isExcelExport*1:Word|2:Excel") %>
</asp:Content>
