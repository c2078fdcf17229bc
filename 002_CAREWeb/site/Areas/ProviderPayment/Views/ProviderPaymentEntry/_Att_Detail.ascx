<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.AttendanceHistoryDisplay))" %>
<table>
    <tr><th>Date</th><th>Day</th><th>Enrolled hours</th><th>Hours</th><th>Program</th><th>Rate type</th><th>Full time</th><th>Part time</th><th>Absence</th><th></th></tr>
    <% For Each day In Model %>
    <% Dim a = day.TimeSheetEntryAttendance %>
    <tr class="attendance-row"><td><%= Html.ActionLink(a.AttendanceDate.ToShortDateString(), "EditAttendance", New With {.AttendanceID = a.AttendanceID, .AttendanceHistoryDetailID = a.AttendanceHistoryDetailID, .childID = ViewData("ChildID"), .providerID = ViewData("ProviderID"), .startDate = ViewData("StartDate"), .stopdate = ViewData("StopDate")}) %></td><td><%= Html.Encode(a.DayOfWeek) %></td><td><%= a.EnrolledHours %></td>
        <td class="hours"><%= a.Hours %></td><td><%= Html.Encode(a.ProgramName) %></td><td><%= Html.Encode(a.RateType) %></td>
        <td><%= a.FullTimeRate %></td><td><%= a.PartTimeRate %></td><td><%= Html.Encode(a.AbsenceType) %></td>
        <td><% For Each act In If(a.AttendanceHistoryDetailID.HasValue, {"ShowAttendance", "RequeryAttendanceDay", "EnrollmentInformation"}, {"RequeryAttendanceDay"}) %>
            <form data-call method="get" action="<%= Url.Action(act) %>">
                <input type="hidden" name="id" value="<%= If(act = "ShowAttendance", a.AttendanceHistoryDetailID, a.AttendanceID) %>" /><input type="hidden" name="AttendanceID" value="<%= a.AttendanceID %>" /><input type="hidden" name="AttendanceDetailID" value="<%= a.AttendanceHistoryDetailID %>" />
                <% For Each key In {"ChildID", "ProviderID", "StartDate", "StopDate"} %><input type="hidden" name="<%= key %>" value="<%= ViewData(key) %>" /><% Next %>
                <input type="submit" value="<%= If(act = "ShowAttendance", "Show", If(act = "RequeryAttendanceDay", "Read again", "Enrollment")) %>" /></form><% Next %>
            <form data-call method="post" action="<%= Url.Action("UpdateAttendanceRate") %>" data-checks="<%= Html.AttributeEncode("[{""url"":""" & Url.Action("ValidateAbsence") & """,""get"":true,""flag"":""isValid"",""ok"":true,""when"":""AbsenceTypeID"",""with"":{""AbsenceDate"":""AttendanceDate""},""message"":""The best interest absence days are over the maximum.""}]") %>">
                <input type="hidden" name="AttendanceHistoryID" value="<%= a.AttendanceID %>" /><input type="hidden" name="AttendanceDate" value="<%= a.AttendanceDate.ToShortDateString() %>" />
                <% For Each key In {"ChildID", "ProviderID", "StartDate", "StopDate"} %><input type="hidden" name="<%= key %>" value="<%= ViewData(key) %>" /><% Next %>
                <select name="AbsenceTypeID"><% For Each t As CAREData.AbsenceType In ViewData("AbsenceTypes") %><option value="<%= t.ID %>"<%= If(t.ID = a.AbsenceTypeID, " selected=""selected""", "") %>><%= Html.Encode(t.Name) %></option><% Next %></select>
                <select name="RateTypeID"><% For Each r As CAREData.RateType In ViewData("RateTypes") %><option value="<%= r.ID %>"<%= If(Object.Equals(a.RateTypeID, r.ID), " selected=""selected""", "") %>><%= Html.Encode(r.Name) %></option><% Next %></select>
                <input type="text" name="FullTimeRate" value="<%= a.FullTimeRate %>" size="6" /><input type="text" name="PartTimeRate" value="<%= a.PartTimeRate %>" size="6" />
                <input type="submit" value="Update rate" /></form></td></tr>
    <% Next %>
</table>
