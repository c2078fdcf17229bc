<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.FamilyFeeHistorySummaryItem))" %>
<%-- An invoice's posted transactions (fee history's summary rows for it). --%>
<table><tr><th>Invoice</th><th>Date</th><th>Type</th><th>Reference</th><th>Charges</th><th>Payments</th><th>Void</th></tr>
<% For Each s In Model %>
    <tr class="summary"><td><%= s.InvoiceID %></td><td><%= s.InvoiceDateChar %></td><td><%= Html.Encode(s.TransactionType) %></td><td><%= Html.Encode(s.ReferenceNo) %></td>
        <td><%= s.Credits.ToString("0.00") %></td><td><%= s.Debits.ToString("0.00") %></td><td><%= s.Void %></td></tr>
<% Next %>
</table>
<p><%= ViewData("Count") %> transactions</p>
