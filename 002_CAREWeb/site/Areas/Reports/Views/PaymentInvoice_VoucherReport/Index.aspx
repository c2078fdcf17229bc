<%@ Page Title="Payment Invoice / Voucher" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Payment Invoice / Voucher</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ReportFormat=1:Child_care_invoice|0:Pay_voucher|2:Child_care_payment_list|3:Child_care_payment_statement|4:Monthly_amount_paid|5:Monthly_program_summary ReportTitle=1:Pay_Voucher|2:Liability DivisionID~0 VoucherStartDate VoucherStopDate ServiceDateFrom ServiceDateTo SpecialistID MethodOfPayment=0:All|1:Check|2:Direct_deposit ProviderTypeIDs ProviderID ProgramGroupID ProgramID UserID isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
