<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.TimeSheetEntry_subAttendance_Item)" %>
<% If Model IsNot Nothing Then %>
<p class="attendance-day"><%= Model.AttendanceDate.ToShortDateString() %>: <%= Model.TimeIn %> - <%= Model.TimeOut %>, <span class="hours"><%= Model.Hours %></span> hours,
   <%= Html.Encode(Model.ProgramName) %>, <%= Html.Encode(Model.RateType) %> (full time <%= Model.FullTimeRate %>, part time <%= Model.PartTimeRate %>)</p>
<% End If %>
