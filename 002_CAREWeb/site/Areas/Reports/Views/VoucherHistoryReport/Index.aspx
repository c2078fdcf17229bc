<%@ Page Title="Voucher History" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Voucher History</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ReportFormat=1:Provider|2:Family|3:Program|4:Payee|5:Child_and_month|6:Control_number ReportDate DivisionID DataSource=1:Current|2:Archive FiscalStartDate FiscalStopDate ProviderID APID ProgramGroupID ProgramID IncludeAllProgramActivity? FamilyID ChildID BatchNumberFrom BatchNumberTo VoucherIDStart VoucherIDStop CheckNumberFrom CheckNumberTo SpecialistID UserID PaymentTypeID ProviderTypeID MethodOfPayment=0:All|1:Check|2:Direct_deposit VoucherStartDate VoucherStopDate ServiceStartDate ServiceStopDate PayeeStart PayeeStop ControlNumberStart ControlNumberStop ExcludeGarnishment? ShowCriteria? Summary? HideTaxID? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
