<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.TimeSheetEntry_subAttendance_Item)" %>
<% If ViewData("AlertMsg") <> "" OrElse ViewData("SchedAlertMsg") <> "" Then %><p class="notice"><%= Html.Encode(ViewData("AlertMsg")) %> <%= Html.Encode(ViewData("SchedAlertMsg")) %></p><% End If %>
<% If Model IsNot Nothing Then %>
<p><%= Model.AttendanceDate.ToShortDateString() %>: enrolled <%= Model.EnrolledTimeIn %> - <%= Model.EnrolledTimeOut %> (<%= Model.EnrolledHours %> hours),
   schedule <%= Model.ScheduleID %>, <%= Html.Encode(Model.RateType) %> full time <%= Model.FullTimeRate %>, part time <%= Model.PartTimeRate %></p>
<% End If %>
