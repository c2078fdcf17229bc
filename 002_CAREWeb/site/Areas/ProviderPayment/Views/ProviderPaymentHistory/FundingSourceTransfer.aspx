<%@ Page Title="Funding source transfer" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Funding source transfer</h2>
    <table>
        <tr><th>Voucher</th><th>Child</th><th>Program</th><th>Total</th></tr>
        <% For Each item In CType(ViewData("Listing"), IEnumerable(Of CAREData.ProviderPaymentHistory_FundingSourceTransferPaymentItem)) %>
        <tr><td><%= item.VoucherID %></td><td><%= Html.Encode(item.ChildName) %></td><td><%= Html.Encode(item.ProgramName) %></td><td><%= String.Format("{0:N2}", item.Total) %></td></tr>
        <% Next %>
    </table>
    <p>Total <%= String.Format("{0:N2}", ViewData("ListingTotal")) %></p>
    <%-- The transfer (TransferFundingSource): the listed payments of one program, exported between the export dates
         where given, move to another; the criteria that listed them go with it. --%>
    <% Dim shown = {"VoucherDateFrom", "VoucherDateTo"} %>
    <form data-call method="post" action="<%= Url.Action("TransferFundingSource") %>">
        <% For Each key In Request.Form.AllKeys.Where(Function(k) Not shown.Contains(k, StringComparer.OrdinalIgnoreCase)) %>
        <input type="hidden" name="<%= Html.AttributeEncode(key) %>" value="<%= Html.AttributeEncode(Request.Form(key)) %>" />
        <% Next %>
        <label>Voucher date from <input type="text" id="VoucherDateFrom" name="VoucherDateFrom" value="<%= Html.AttributeEncode(Request.Form("VoucherDateFrom")) %>" /></label>
        <label>to <input type="text" id="VoucherDateTo" name="VoucherDateTo" value="<%= Html.AttributeEncode(Request.Form("VoucherDateTo")) %>" /></label>
        <label>Exported from <input type="text" name="ExportStartDate" /></label> <label>to <input type="text" name="ExportStopDate" /></label>
        <label>From program <input type="text" name="TransferProgramID" value="<%= Html.AttributeEncode(Request.Form("ProgramID")) %>" /></label>
        <label>To program <input type="text" name="TransferProgramIDTo" value="0" /></label>
        <input type="submit" value="Transfer" /> <button type="submit" data-call formmethod="get" formaction="<%= Url.Action("FundingSourceListing") %>">List the program's payments again</button>
    </form>
</asp:Content>
