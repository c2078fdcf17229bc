<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.ScheduleDetailTemp))" %>
<% Dim view = If(ViewContext.RouteData.Values("ScheduleDetailView"), 0) %>
<table>
<tr><th>Row</th><th>Days</th><th>Start</th><th>Stop</th><th>Hours</th><th>Weekly hours</th><th>Rate type</th><th>Full-time rate</th><th>Part-time rate</th><th>Program</th></tr>
<% For Each d In Model %>
<tr><td><a href="<%= Url.RouteUrl("ScheduleEnrollment", New With {.parentId = d.ScheduleID, .ScheduleDetailView = view, .action = "Show", .paymentTypeCode = ViewData("paymentTypeCode"), .id = d.ID}) %>"><%= d.ID %></a></td>
<td><%= String.Join(" ", d.ScheduleDetailDaysTemp.OrderBy(Function(x) x.DayID).Select(Function(x) CType(x.DayID - 1, DayOfWeek).ToString().Substring(0, 3))) %></td>
<td><%= If(d.StartTime.HasValue, d.StartTime.Value.ToString("h:mm tt"), "") %></td><td><%= If(d.StopTime.HasValue, d.StopTime.Value.ToString("h:mm tt"), "") %></td>
<td><%= d.Hours %></td><td><%= d.WeeklyHours %></td><td><%= If(d.RateType Is Nothing, "", Html.Encode(d.RateType.Name)) %></td>
<td><%= d.FullTimeRate %></td><td><%= d.PartTimeRate %></td><td><%= If(d.Program Is Nothing, "", Html.Encode(d.Program.Name)) %></td></tr>
<% Next %>
</table>
