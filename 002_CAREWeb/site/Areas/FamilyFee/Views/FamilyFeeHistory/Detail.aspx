<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.FamilyFeeHistoryDetailItem))" %>
<h3>Invoice <%= ViewData("InvoiceID") %>: <%= Html.Encode(ViewData("TransactionType")) %></h3>
<table>
    <tr><th>Date</th><th>Child</th><th>Program</th><th>Provider</th><th>Start</th><th>Stop</th><th>Care time</th><th>Reference</th><th>Description</th><th>Rate</th><th>Units</th><th>Total</th></tr>
<% For Each d In Model %>
    <tr class="line"><td><%= If(d.InvoiceDate.HasValue, d.InvoiceDate.Value.ToString("MM/dd/yyyy"), "") %></td><td><%= d.ChildID %></td><td><%= d.ProgramID %></td><td><%= d.ProviderID %></td>
        <td><%= If(d.StartDate.HasValue, d.StartDate.Value.ToString("MM/dd/yyyy"), "") %></td><td><%= If(d.StopDate.HasValue, d.StopDate.Value.ToString("MM/dd/yyyy"), "") %></td>
        <td><%= Html.Encode(d.CareTime) %></td><td><%= Html.Encode(d.ReferenceNumber) %></td><td><%= Html.Encode(d.Description) %></td>
        <td><%= If(d.Rate.HasValue, d.Rate.Value.ToString("0.00"), "") %></td><td><%= If(d.Units.HasValue, d.Units.Value.ToString("0.##"), "") %></td><td><%= d.Total.ToString("0.00") %></td></tr>
<% Next %>
</table>
