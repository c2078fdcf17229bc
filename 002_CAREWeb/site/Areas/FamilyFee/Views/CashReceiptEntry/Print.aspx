<%@ Page Title="Print Receipts" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Print Receipts</h2>
    <% If CBool(ViewData("IncomepleteTrans")) Then %><p id="incomplete">Some receipts are not wholly applied.</p><% End If %>
    <%-- The receipt is the payment receipt report (format <%= ViewData("Format") %>). --%>
    <form method="post" action="<%= Url.Action("DisplayReport", "FamilyFeePaymentReceiptReport", New With {.Area = "Reports"}) %>">
        <input type="hidden" name="UserID" value="<%= ViewData("UserID") %>" />
        <label>Family ID <input name="FamilyID" /></label> <label>Reference number <input name="ReferenceNo" /></label>
        <label>From <input name="TransactionStartDate" /></label> <label>To <input name="TransactionStopDate" /></label>
        <input type="hidden" name="ExportFormat" value="PDF" />
        <input type="submit" value="Print" />
    </form>
    <h3>Cash receipt register</h3>
    <form method="post" action="<%= Url.Action("DisplayReport", "CashReceiptRegisterReport", New With {.Area = "Reports"}) %>">
        <input type="hidden" name="UserID" value="<%= ViewData("UserID") %>" /><input type="hidden" name="PostingUserName" value="<%= Html.AttributeEncode(ViewData("UserName")) %>" />
        <label>Division <input name="DivisionID" value="0" /></label>
        <label>Format <select name="Format"><option value="0">Standard</option><option value="1">MIME number</option></select></label>
        <label>Sort by <select name="SortBy"><option value="1">Family</option><option value="2">Program</option></select></label>
        <input type="submit" value="Print register"
               data-checks='[{"url":"<%= Url.Action("HasData", "CashReceiptRegisterReport", New With {.Area = "Reports"}) %>","ok":true,"message":"There are no cash receipts to print."}]' />
        <input type="submit" value="Print exceptions" formaction="<%= Url.Action("DisplayReportExceptions", "CashReceiptRegisterReport", New With {.Area = "Reports"}) %>" />
    </form>
</asp:Content>
