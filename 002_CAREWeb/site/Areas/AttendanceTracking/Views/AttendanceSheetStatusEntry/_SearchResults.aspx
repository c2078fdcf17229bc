<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.Search_AttendanceSheetStatus_Result))" %>
<table>
    <tr><th>Sheet ID</th><th>Start</th><th>Stop</th><th>Child</th><th>Provider</th></tr>
<% For Each r In Model %>
    <tr><td><%= r.TimeSheetID %></td><td><%= r.StartDate.ToString("MM/dd/yyyy") %></td><td><%= r.StopDate.ToString("MM/dd/yyyy") %></td>
        <td><%= r.ChildID %> <%= Html.Encode(r.ChildName) %></td><td><%= r.ProviderID %> <%= Html.Encode(r.ProviderName) %></td></tr>
<% Next %>
</table>
