<%@ Page Title="Voucher export" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Voucher export</h2>
    <form method="post" action="<%= Url.Action("Export", "ProviderPaymentHistory") %>" data-checks="<%= Html.AttributeEncode("[{""url"":""" & Url.Action("CheckDuplicateExport", "ProviderPaymentHistory") & """,""flag"":""duplicate"",""allow"":""allowExport"",""message"":""These vouchers were already exported.""}]") %>">
        <input type="hidden" name="DivisionID" value="<%= Html.AttributeEncode(If(Request("DivisionID"), "0")) %>" />
        <% For Each key In {"BatchIDFrom", "BatchIDTo", "ControlNumberFrom", "ControlNumberTo", "VoucherIDFrom", "VoucherIDTo", "FamilyID", "ChildID", "ProgramID",
                             "ScheduleID", "ProviderID", "ProviderCategory", "MethodOfPayment", "SpecialistID", "ServiceDateFrom", "ServiceDateTo", "VoucherDateFrom",
                             "VoucherDateTo", "Void", "Exported", "ExportedForDirectDeposit", "UserID", "Payee", "BankAccountID", "FixedPayments", "CheckNumberFrom",
                             "CheckNumberTo", "DisplayPreviouslyPrintedChecks", "WarrantNumber", "DataSource"} %>
        <input type="hidden" name="<%= key %>" value="<%= Html.AttributeEncode(ViewData(key)) %>" />
        <% Next %>
        <p>Export format <%= Html.Encode(ViewData("VoucherExportFormat")) %></p>
        <input type="submit" value="Export" />
    </form>
    <form data-call method="get" action="<%= Url.Action("ExportToFileOption", "ProviderPaymentHistory") %>"><input type="submit" value="Export to a file?" /></form>
</asp:Content>
