<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.ScheduleOtherRatesItem))" %>
<table>
    <tr><th>Payment type</th><th>Rate type</th><th>Care time</th><th>Description</th><th>Rate</th></tr>
    <% For Each r In Model %>
    <tr><td><%= Html.Encode(r.PaymentType) %></td><td><%= Html.Encode(r.RateType) %></td><td><%= Html.Encode(r.CareTime) %></td><td><%= Html.Encode(r.description) %></td><td><%= r.Rate %></td></tr>
    <% Next %>
</table>
