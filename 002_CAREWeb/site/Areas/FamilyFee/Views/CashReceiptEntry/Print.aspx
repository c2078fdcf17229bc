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
</asp:Content>
