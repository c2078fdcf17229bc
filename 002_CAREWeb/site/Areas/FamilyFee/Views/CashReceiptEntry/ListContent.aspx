<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.CashReceiptEntry_InvoiceDetail))" %>
<%-- An invoice's lines for the receipt: balance, other unposted receipts, whether this receipt applies. --%>
<table><tr><th>Invoice</th><th>Date</th><th>Program</th><th>Provider</th><th>Description</th><th>Balance</th><th>Unposted</th><th>Applied</th></tr>
<% For Each l In Model %>
    <tr class="line"><td><%= l.InvoiceID %></td><td><%= If(l.InvoiceDate.HasValue, l.InvoiceDate.Value.ToString("MM/dd/yyyy"), "") %></td><td><%= Html.Encode(l.ProgramName) %></td>
        <td><%= Html.Encode(l.ProviderName) %></td><td><%= Html.Encode(l.Description) %></td><td><%= If(l.InvoiceBalance, 0D).ToString("0.00") %></td>
        <td><%= If(l.UnpostedBalance, 0D).ToString("0.00") %></td><td><%= If(l.AppliedToInvoiceDetail, "Yes", "No") %></td></tr>
<% Next %>
</table>
