<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.ChildProgramSchedule))" %>
<%-- The child's schedules by payment type and program: each row opens EditProgram with its values, or makes its program the child's default. --%>
<table class="list">
    <tr><th>Schedule</th><th>Provider</th><th>Start</th><th>Stop</th><th>Weekly hours</th><th>Payment type</th><th>Program</th><th></th></tr>
    <% For Each s In Model %>
    <tr><td><%= s.ScheduleID %></td><td><%= Html.Encode(s.ProviderName) %></td><td><%= s.StartDateFormatted %></td><td><%= s.StopDateFormatted %></td>
        <td><%= s.WeeklyHours %></td><td><%= s.PaymentType %></td><td><%= Html.Encode(s.ProgramName) %></td>
        <td><a href="<%= Url.Action("EditProgram", New With {.parentId = ViewData("parentId"), .id = s.ScheduleID, .ScheduleId = s.ScheduleID, .ProgramID = s.ProgramID, .ProviderName = s.ProviderName,
                .StartDate = s.StartDateFormatted, .StopDate = s.StopDateFormatted, .WeeklyHours = s.WeeklyHours, .PaymentType = s.PaymentType, .ProgramName = s.ProgramName}) %>">Edit program</a>
            <% If s.ProgramID.HasValue Then %><a href="<%= Url.Action("UpdateDefaultProgram", New With {.parentId = ViewData("parentId"), .ChildID = ViewData("parentId"), .ProgramID = s.ProgramID}) %>">Make default</a><% End If %></td></tr>
    <% Next %>
</table>
<% If Model.Count = 0 Then %><p>No records.</p><% End If %>
