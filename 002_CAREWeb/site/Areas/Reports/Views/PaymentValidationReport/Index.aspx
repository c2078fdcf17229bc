<%@ Page Title="Payment Validation" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Payment Validation</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 BatchNumberFrom BatchNumberTo ServiceStartDate ServiceStopDate VoucherStartDate VoucherStopDate ProgramGroupID ProgramID UserID ExcessPercentage isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
