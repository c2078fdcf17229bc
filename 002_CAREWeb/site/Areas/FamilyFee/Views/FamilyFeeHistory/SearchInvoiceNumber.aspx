<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.FamilyFeeHistory_InvoiceID))" %>
<table><tr><th>Invoice</th><th>Balance</th></tr>
<% For Each i In Model %>
    <tr class="invoice"><td><%= Html.ActionLink(CStr(i.InvoiceID), "Index", New With {.InvoiceID = i.InvoiceID})%></td><td><%= If(i.InvoiceTotal, 0D).ToString("0.00") %></td></tr>
<% Next %>
</table>
