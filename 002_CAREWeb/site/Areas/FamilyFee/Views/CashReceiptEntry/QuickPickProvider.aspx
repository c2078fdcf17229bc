<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.CashReceiptProviderItem))" %>
<table><tr><th></th><th>Provider</th><th>Child</th><th>Age</th><th>Programs</th><th>Start</th><th>Stop</th></tr>
<% For Each p In Model %>
    <tr><td><%= p.SortNumber %></td><td><%= Html.Encode(p.Display_PVName) %></td><td><%= Html.Encode(p.ChildName) %></td><td><%= p.ChildAge %></td><td><%= Html.Encode(p.ProgramCode) %></td>
        <td><%= If(p.StartDate.HasValue, p.StartDate.Value.ToString("MM/dd/yyyy"), "") %></td><td><%= If(p.StopDate.HasValue, p.StopDate.Value.ToString("MM/dd/yyyy"), "") %></td></tr>
<% Next %>
</table>
<p><%= ViewData("Count") %> providers for family <%= ViewData("FamilyID") %></p>
