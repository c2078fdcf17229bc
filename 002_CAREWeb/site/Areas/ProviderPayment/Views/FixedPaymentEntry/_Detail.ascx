<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.FixedPaymentResult))" %>
<table>
    <tr><th>Provider</th><th>Child</th><th>Program</th><th>Start</th><th>Stop</th><th>Payment type</th><th>Rate</th><th>Units</th><th>Total</th></tr>
    <% For Each item In Model %>
    <tr class="payment-row">
        <td><%= item.ProviderID %></td><td><%= item.ChildID %></td><td><%= Html.Encode(If(item.Program IsNot Nothing, item.Program.Name, "")) %></td>
        <td><%= item.StartDate.ToShortDateString() %></td><td><%= item.StopDate.ToShortDateString() %></td>
        <td><%= Html.Encode(If(item.PaymentType IsNot Nothing, item.PaymentType.Name, "")) %></td>
        <td><%= String.Format("{0:N2}", item.Rate) %></td><td><%= item.Units %></td><td class="total"><%= String.Format("{0:N2}", item.Total) %></td>
    </tr>
    <% Next %>
</table>
