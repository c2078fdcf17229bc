<%@ Page Title="Pre-voucher report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Pre-voucher report</h2>
    <form method="post" action="<%= Url.Action("DisplayReport", "PreVoucherReport", New With {.Area = "Reports"}) %>">
        <label>Layout <select name="ReportFormat"><option value="1">Summary</option><option value="2" selected="selected">Detail summary</option><option value="3">Detail</option><option value="4">Control number</option><option value="5">Grand total</option></select></label>
        <label>Division <input type="text" name="DivisionID" value="0" /></label>
        <label>Submitted from <input type="text" name="DateSubmittedFrom" /></label>
        <label>to <input type="text" name="DateSubmittedTo" /></label>
        <label>Provider <input type="text" name="ProviderID_Criteria" /></label>
        <label>Child <input type="text" name="ChildID" /></label>
        <input type="hidden" name="MethodOfPayment" value="0" /><input type="hidden" name="PayFamily" value="2" />
        <input type="hidden" name="fixedPayments" value="2" /><input type="hidden" name="OnHold" value="2" /><input type="hidden" name="SortBy" value="0" />
        <label>Page break by provider <select name="ProviderPageBreak"><option value="false">No</option><option value="true">Yes</option></select></label>
        <input type="submit" value="Print" />
        <input type="submit" value="Print pre-voucher errors" formaction="<%= Url.Action("PrintPreVoucherErrorReport", "PreVoucherReport", New With {.Area = "Reports"}) %>" />
        <input type="submit" value="Print duplicate payments" formaction="<%= Url.Action("DisplayPreVoucherDuplicateReport", "PreVoucherReport", New With {.Area = "Reports"}) %>" />
    </form>
</asp:Content>
