<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.AttendanceEntryDisplay))" %>
<%  ' The attendance grid: one row a day, its detail lines below it. Field names are {Field}_{AttendanceID} and
    ' {Field}_{AttendanceID}_{DetailID}, as AttendanceEntryController.ParseAttendanceData reads them.
    Dim daily As Boolean = ViewData("View") IsNot Nothing AndAlso CInt(ViewData("View")) = 2
    Dim startDate As Date = If(daily, Date.Today, CDate(Request("StartDate")))
    Dim stopDate As Date = If(daily, Date.Today, CDate(Request("StopDate")))
    Dim Options = Function(items As IEnumerable(Of Object), selected As Object)
                      Dim sb As New System.Text.StringBuilder
                      For Each i In items
                          sb.AppendFormat("<option value=""{0}""{1}>{2}</option>", i.ID, If(selected IsNot Nothing AndAlso i.ID IsNot Nothing AndAlso i.ID.ToString() = selected.ToString(), " selected=""selected""", ""), Html.Encode(i.Name))
                      Next
                      Return sb.ToString()
                  End Function %>
<%  ' The month and classroom grid (AttView 4: a provider's children, of a classroom or all) is submitted in bulk.
    Dim bulk As Boolean = Not daily AndAlso Request("AttView") = "4" %>
<form data-call id="attendance" method="post" action="<%= Url.Action(If(daily, "SubmitAttendanceDaily", If(bulk, "SubmitAttendanceBulk", "SubmitAttendance"))) %>">
<% If daily Then %>
    <input type="hidden" name="ProviderIDCriteria" value="<%= Request("ProviderID") %>" />
    <input type="hidden" name="ChildIDCriteria" value="<%= Request("ChildID") %>" />
    <input type="hidden" name="ClassroomIDCriteria" value="<%= Request("ClassroomID") %>" />
    <input type="hidden" name="AttendanceDateCriteria" value="<%= Request("AttendanceDate") %>" />
<% Else %>
    <input type="hidden" name="childID" value="<%= Request("ChildID") %>" />
    <input type="hidden" name="providerID" value="<%= Request("ProviderID") %>" />
    <input type="hidden" name="ClassroomIDCriteria" value="<%= Request("ClassroomID") %>" />
    <input type="hidden" name="View" value="<%= Request("AttView") %>" />
    <input type="hidden" name="startMonth" value="<%= startDate.Month %>" /><input type="hidden" name="startDay" value="<%= startDate.Day %>" /><input type="hidden" name="startYear" value="<%= startDate.Year %>" />
    <input type="hidden" name="stopMonth" value="<%= stopDate.Month %>" /><input type="hidden" name="stopDay" value="<%= stopDate.Day %>" /><input type="hidden" name="stopYear" value="<%= stopDate.Year %>" />
    <% If bulk Then %><input type="hidden" name="StartDateCriteria" value="<%= Request("StartDate") %>" /><input type="hidden" name="StopDateCriteria" value="<%= Request("StopDate") %>" /><% End If %>
    <label>Pass validation <select name="PassValidation"><option value="false">No</option><option value="true">Yes</option></select></label>
<% End If %>
<table>
    <tr><th>Date</th><th>Child</th><th>Absence</th><th>Total hours</th><th>Care time</th><th>B</th><th>L</th><th>S</th><th>D</th><th>Time in</th><th>Time out</th><th>Hours</th><th>Program</th><th>Classroom</th></tr>
<% For Each a In Model
       Dim att = a.Attendance
       Dim id = att.ID %>
    <tr class="day">
        <td><%= att.AttendanceDate.ToString("MM/dd/yyyy ddd") %></td>
        <td><%= Html.Encode(att.ChildID) %> <%= Html.Encode(att._ChildFirstName & " " & att._ChildLastName) %></td>
        <td><select name="AbsenceTypeID_<%= id %>"><%= Options(CType(ViewData("AbsenceTypes"), IEnumerable(Of Object)), a.AbsenceTypeID) %></select></td>
        <td><input name="TotalHours_<%= id %>" value="<%= If(att.TotalHours.HasValue, att.TotalHours.Value.ToString("0.##"), "") %>" size="5" /></td>
        <td><select name="AttendanceTypeID_<%= id %>"><%= Options(CType(ViewData("CareTimes"), IEnumerable(Of Object)), att.CareTimeID) %></select></td>
        <% For Each meal In {"Breakfast", "Lunch", "Snack", "Dinner"} %>
        <td><input type="checkbox" name="<%= meal %>_<%= id %>" value="true"<%= If(CBool(att.GetType().GetProperty(meal).GetValue(att)), " checked=""checked""", "") %> /></td>
        <% Next %>
        <td colspan="5"><%= If(att.IsEnrolledDay, "", "not enrolled") %> <span data-fill="<%= Url.Action("RestCaretime") %>" data-on="TotalHours_<%= id %>" data-with='{"Hours":"TotalHours_<%= id %>"}'></span></td>
    </tr>
    <% For Each det In a.AttendanceDetailList
           Dim k = id & "_" & det.ID %>
    <tr class="line"><td colspan="9"></td>
        <td><input name="TimeIn_<%= k %>" value="<%= If(det.TimeIn.HasValue, det.TimeIn.Value.ToString("HH:mm"), "") %>" size="5" /></td>
        <td><input name="TimeOut_<%= k %>" value="<%= If(det.TimeOut.HasValue, det.TimeOut.Value.ToString("HH:mm"), "") %>" size="5" /></td>
        <td><input name="Hours_<%= k %>" value="<%= If(det.Hours.HasValue, det.Hours.Value.ToString("0.##"), "") %>" size="5" /></td>
        <td><select name="ProgramID_<%= k %>"><%= Options(CType(ViewData("Programs"), IEnumerable(Of Object)), det.ProgramID) %></select></td>
        <td><select name="ClassroomID_<%= k %>"><%= Options(CType(ViewData("Classrooms"), IEnumerable(Of Object)), det.ClassroomID) %></select></td>
    </tr>
    <% Next %>
<% Next %>
</table>
<%  ' Each day's absence is checked (ValidateAbsence) against the best interest and unexcused limits before the grid posts.
    Dim checks As New List(Of Object)
    For Each a In Model
        ' Each row gives its own child (the daily and the month and classroom grids list several), in place of the grid's childID.
        Dim w = New Dictionary(Of String, String) From {{"AbsenceTypeID", "AbsenceTypeID_" & a.Attendance.ID}, {"AbsenceDate", "=" & a.Attendance.AttendanceDate.ToString("MM/dd/yyyy")}, {"View", "=" & If(daily, 2, 1)}, {"childID", "=" & a.Attendance.ChildID}}
        checks.Add(New With {.url = Url.Action("ValidateAbsence"), .flag = "bestInterestIsValid", .ok = True, .[with] = w, .message = "Best interest absences over the limit on " & a.Attendance.AttendanceDate.ToString("MM/dd/yyyy") & "."})
        checks.Add(New With {.url = Url.Action("ValidateAbsence"), .flag = "unexcusedIsValid", .ok = True, .[with] = w, .message = "Unexcused absences over the limit on " & a.Attendance.AttendanceDate.ToString("MM/dd/yyyy") & "."})
    Next %>
<% If ViewData("SecurityRights") Is Nothing OrElse ViewData("SecurityRights").CanEdit Then %><input type="submit" value="Submit" data-checks="<%= Html.AttributeEncode(New System.Web.Script.Serialization.JavaScriptSerializer().Serialize(checks)) %>" /><% End If %>
</form>
<%-- A new detail line for a day, shown here and posted with the grid (its fields name the grid's form); whether an absence type still allows attendance. --%>
<form id="dayHelpers">
    <label>New line for <select name="attendanceID"><option value=""></option><% For Each a In Model %><option value="<%= a.Attendance.ID %>"><%= a.Attendance.AttendanceDate.ToString("MM/dd/yyyy") %></option><% Next %></select></label>
    <table><tbody data-fill="<%= Url.Action("DetailNew") %>" data-get data-on="attendanceID"></tbody></table>
    <label>A further new line of that day, its number <input type="text" name="counter" /></label>
    <table><tbody data-fill="<%= Url.Action("DetailLine") %>" data-on="counter"></tbody></table>
    <input type="hidden" name="providerID" value="<%= Request("ProviderID") %>" />
    <label>Absence type <select name="absenceTypeID"><%= Options(CType(ViewData("AbsenceTypes"), IEnumerable(Of Object)), Nothing) %></select></label>
    <span data-fill="<%= Url.Action("AbsenceEnableAttendance") %>" data-get data-on="absenceTypeID"></span>
</form>
