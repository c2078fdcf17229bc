<%@ Page Title="Agency Voucher Summary" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Agency Voucher Summary</h2>
    <% Html.RenderPartial("ReportCriteria", "Export isExcelExport=1:CSV|2:Word ReportFormat=1:By_provider|2:By_program|3:By_family ReportDate DivisionID~0 DataSource=1:Current|2:Archive|3:Both FiscalStartDate FiscalStopDate ProviderID APID ProgramGroupID ProgramID FamilyID ChildID BatchNumberFrom BatchNumberTo VoucherIDStart VoucherIDStop CheckNumberFrom CheckNumberTo SpecialistID UserID PaymentTypeID ProviderTypeID MethodOfPayment=0:All|1:Check|2:Direct_deposit VoucherStartDate VoucherStopDate ServiceStartDate ServiceStopDate PayeeStart PayeeStop ControlNumberStart ControlNumberStop IncludeAllProgramActivity? ExcludeGarnishment?") %>
</asp:Content>
