<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.CashReceiptProgramItem))" %>
<table><tr><th></th><th>Program</th><th>Code</th><th>Child</th><th>Age</th><th>Start</th><th>Stop</th></tr>
<% For Each p In Model %>
    <tr><td><%= p.SortNumber %></td><td><%= Html.Encode(p.ProgramName) %></td><td><%= Html.Encode(p.ProgramCode) %></td><td><%= Html.Encode(p.ChildName) %></td><td><%= p.ChildAge %></td>
        <td><%= If(p.StartDate.HasValue, p.StartDate.Value.ToString("MM/dd/yyyy"), "") %></td><td><%= If(p.StopDate.HasValue, p.StopDate.Value.ToString("MM/dd/yyyy"), "") %></td></tr>
<% Next %>
</table>
<p><%= ViewData("Count") %> programs</p>
