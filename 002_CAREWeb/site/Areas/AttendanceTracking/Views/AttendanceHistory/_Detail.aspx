<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.AttendanceHistoryDisplay))" %>
<%  ' Submitted attendance: one row a day with its detail lines; monthly history deletes the shown days, daily one day.
    Dim daily As Boolean = ViewData("View") IsNot Nothing AndAlso CInt(ViewData("View")) = 2
    Dim canDelete As Boolean = CInt(If(ViewData("HasDeleteRights"), 0)) <> 0 AndAlso CInt(If(ViewData("HasFamilyLockedBy8501"), 0)) = 0
    Dim NameFor = Function(items As Object, id As Object) (From i In CType(items, IEnumerable(Of Object)) Where id IsNot Nothing AndAlso i.ID IsNot Nothing AndAlso i.ID.ToString() = id.ToString() Select CStr(i.Name)).FirstOrDefault() %>
<%  ' A delete is refused while the child's family is locked by the 8501 queue (ValidateLockOnFamily, care.js); the monthly form posts its child (childID).
    Dim lockCheck = "[{{""url"":""" & Url.Action("ValidateLockOnFamily") & """,""flag"":""result"",""with"":{{{0}""AttendanceDate"":""={1}""}},""message"":""The family is locked by the 8501 queue.""}}]"
    ' One anti-forgery token for all the days' Delete forms: each call, before the cookie is set, sets a new cookie that only its own form's token matches.
    Dim token = Html.AntiForgeryToken() %>
<h3>Attendance history</h3>
<table>
    <tr><th>Date</th><th>Child</th><th>Absence</th><th>Total hours</th><th>Care time</th><th>Meals</th><th>Time in</th><th>Time out</th><th>Hours</th><th>Program</th><th>Classroom</th><th></th></tr>
<% Dim total As Decimal = 0
   For Each a In Model
       Dim att = a.Attendance
       total += If(att.TotalHours, 0D) %>
    <tr class="day">
        <td><%= att.AttendanceDate.ToString("MM/dd/yyyy ddd") %></td>
        <td><%= att.ChildID %> <%= Html.Encode(att._ChildFirstName & " " & att._ChildLastName) %></td>
        <td><%= Html.Encode(a.AbsenceTypeName) %></td>
        <td class="hours"><%= If(att.TotalHours.HasValue, att.TotalHours.Value.ToString("0.##"), "") %></td>
        <td><%= Html.Encode(NameFor(ViewData("CareTimes"), att.CareTimeID)) %></td>
        <td><%= If(att.Breakfast, "B ", "") & If(att.Lunch, "L ", "") & If(att.Snack, "S ", "") & If(att.Dinner, "D", "") %></td>
        <td colspan="5"></td>
        <td><% If daily And canDelete Then %><form data-call method="post" action="<%= Url.Action("DeleteDaily", New With {.AttendanceID = att.ID}) %>" data-checks='<%= Html.Encode(String.Format(lockCheck, """ChildID"":""=" & att.ChildID & """,", att.AttendanceDate.ToString("MM/dd/yyyy"))) %>'><%= token %><input type="submit" value="Delete" /></form><% End If %></td>
    </tr>
    <% For Each det In a.AttendanceDetailList %>
    <tr class="line"><td colspan="6"></td>
        <td><%= If(det.TimeIn.HasValue, det.TimeIn.Value.ToString("HH:mm"), "") %></td><td><%= If(det.TimeOut.HasValue, det.TimeOut.Value.ToString("HH:mm"), "") %></td>
        <td><%= If(det.Hours.HasValue, det.Hours.Value.ToString("0.##"), "") %></td>
        <td><%= Html.Encode(NameFor(ViewData("Programs"), det.ProgramID)) %></td><td><%= Html.Encode(NameFor(ViewData("Classrooms"), det.ClassroomID)) %></td><td></td>
    </tr>
    <% Next %>
<% Next %>
    <tr><td colspan="3">Total</td><td id="total"><%= total.ToString("0.##") %></td><td colspan="8"></td></tr>
</table>
<% If Not daily And canDelete And Model.Count > 0 Then
       Dim startDate = CDate(Request("StartDate")), stopDate = CDate(Request("StopDate")) %>
<form data-call method="post" action="<%= Url.Action("Delete") %>" data-checks='<%= Html.Encode(String.Format(lockCheck, "", startDate.ToString("MM/dd/yyyy"))) %>'>
    <input type="hidden" name="childID" value="<%= Request("ChildID") %>" /><input type="hidden" name="providerID" value="<%= Request("ProviderID") %>" />
    <input type="hidden" name="startMonth" value="<%= startDate.Month %>" /><input type="hidden" name="startDay" value="<%= startDate.Day %>" /><input type="hidden" name="startYear" value="<%= startDate.Year %>" />
    <input type="hidden" name="stopMonth" value="<%= stopDate.Month %>" /><input type="hidden" name="stopDay" value="<%= stopDate.Day %>" /><input type="hidden" name="stopYear" value="<%= stopDate.Year %>" />
    <input type="submit" value="Delete" />
</form>
<% End If %>
<% If Not daily Then %>
<form method="post" action="<%= Url.Action("DisplayReport", "AttendanceHistoryReport", New With {.Area = "Reports"}) %>" target="_blank">
    <% For Each f In {"ChildID", "ProviderID", "StartDate", "StopDate"} %><input type="hidden" name="<%= f %>" value="<%= Html.AttributeEncode(Request(f)) %>" /><% Next %>
    <input type="submit" value="Print attendance history" />
</form>
<% End If %>
