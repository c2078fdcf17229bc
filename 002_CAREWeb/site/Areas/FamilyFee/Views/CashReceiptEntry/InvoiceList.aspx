<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.CashReceiptEntry_InvoiceList))" %>
<p><%= Html.Encode(ViewData("Description")) %>: due <span id="due"><%= ViewData("AppliedDue") %></span>, applied <span id="applied"><%= ViewData("AppliedAmount") %></span></p>
<table>
    <tr><th>Invoice</th><th>Date</th><th>Program</th><th>Provider</th><th>Description</th><th>Balance</th><th>Other receipts</th><th>Applied</th></tr>
<% For Each i In Model %>
    <tr class="invoice"><td><%= i.InvoiceID %></td><td><%= i.InvoiceDate.ToString("MM/dd/yyyy") %></td><td><%= Html.Encode(i.ProgramName) %></td><td><%= Html.Encode(i.ProviderName) %></td>
        <td><%= Html.Encode(i.Description) %></td><td><%= CDec(If(i.BeginningBalance, 0D)).ToString("0.00") %></td>
        <td><%= CDec(If(i.UnpostedTransactionAmount, 0D)).ToString("0.00") %></td><td class="applied"><%= CDec(If(i.AppliedAmount, 0D)).ToString("0.00") %></td>
        <td><form data-call method="get" action="<%= Url.Action("ShowInvoiceDetail", New With {.familyID = Request("familyID"), .invoiceID = i.InvoiceID}) %>"><input type="submit" value="Detail" /></form></td></tr>
<% Next %>
</table>
