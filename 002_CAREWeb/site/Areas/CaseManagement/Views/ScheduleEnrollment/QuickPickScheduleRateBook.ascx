<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.ScheduleRateBookItem))" %>
<%-- The provider's rate book rates that fit the schedule row, to pick one from. --%>
<p>Rates: <%= ViewData("Count") %><%= If(ViewData("MissingChilgAge") = 1, " (the child's age is missing)", "") %><%= If(ViewData("MissingRateType") = 1, " (the rate type is missing)", "") %></p>
<table>
<tr><th>Rate book row</th><th>Description</th><th>Rate type</th><th>Payment type</th><th>Program</th><th>Ages</th><th>Full time</th><th>Part time</th><th>Full fee</th></tr>
<% For Each r In Model %>
<tr><td><%= r.RateBookDetailID %></td><td><%= Html.Encode(r.Description) %></td><td><%= Html.Encode(r.RateType) %></td><td><%= Html.Encode(r.PaymentType) %></td><td><%= Html.Encode(r.ProgramName) %></td><td><%= r.StartAge %> - <%= r.StopAge %></td><td><%= r.FullTimeRate %></td><td><%= r.PartTimeRate %></td><td><%= r.FullFeeRate %></td></tr>
<% Next %>
</table>
