<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.AttendanceHistoryDisplay))" %>
<table>
    <tr><th>Date</th><th>Day</th><th>Enrolled hours</th><th>Hours</th><th>Program</th><th>Rate type</th><th>Full time</th><th>Part time</th><th>Absence</th></tr>
    <% For Each day In Model %>
    <% Dim a = day.TimeSheetEntryAttendance %>
    <tr class="attendance-row"><td><%= Html.ActionLink(a.AttendanceDate.ToShortDateString(), "EditAttendance", New With {.AttendanceID = a.AttendanceID, .AttendanceHistoryDetailID = a.AttendanceHistoryDetailID, .childID = ViewData("ChildID"), .providerID = ViewData("ProviderID"), .startDate = ViewData("StartDate"), .stopdate = ViewData("StopDate")}) %></td><td><%= Html.Encode(a.DayOfWeek) %></td><td><%= a.EnrolledHours %></td>
        <td class="hours"><%= a.Hours %></td><td><%= Html.Encode(a.ProgramName) %></td><td><%= Html.Encode(a.RateType) %></td>
        <td><%= a.FullTimeRate %></td><td><%= a.PartTimeRate %></td><td><%= Html.Encode(a.AbsenceType) %></td></tr>
    <% Next %>
</table>
