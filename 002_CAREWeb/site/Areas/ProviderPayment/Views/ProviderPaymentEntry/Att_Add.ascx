<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.TimeSheetEntry_subAttendance_Item)" %>
<% If ViewData("Error") IsNot Nothing Then %><p class="notice"><%= Html.Encode(ViewData("Error")) %></p><% End If %>
<% Dim editing = Model.AttendanceHistoryDetailID.HasValue %>
<form data-call method="post" action="<%= Url.Action(If(editing, "UpdateAttendance", "CreateAttendance")) %>" <% Html.RenderPartial("_FormRules") %>>
    <% For Each key In {"ChildID", "ProviderID", "StartDate", "StopDate"} %><input type="hidden" name="<%= key %>" value="<%= Html.AttributeEncode(ViewData(key)) %>" /><% Next %>
    <input type="hidden" name="AttendanceID" value="<%= Model.AttendanceID %>" /><input type="hidden" name="AttendanceDetailID" value="<%= Model.AttendanceHistoryDetailID %>" />
    <label>Date <input type="text" name="AttendanceDate" value="<%= Model.AttendanceDate.ToShortDateString() %>" /></label>
    <label>Time in <input type="text" name="TimeIn" value="<%= Model.TimeIn %>" /></label>
    <label>Time out <input type="text" name="TimeOut" value="<%= Model.TimeOut %>" /></label>
    <label>Hours <input type="text" name="Hours" value="<%= Model.Hours %>" /></label>
    <label>Program <select name="ProgramID"><% For Each p As CAREData.Program In ViewData("Programs") %><option value="<%= p.ID %>"<%= If(Object.Equals(Model.ProgramID, p.ID), " selected=""selected""", "") %>><%= Html.Encode(p.Name) %></option><% Next %></select></label>
    <label>Rate type <select name="RateTypeID"><% For Each r As CAREData.RateType In ViewData("RateTypes") %><option value="<%= r.ID %>"<%= If(Object.Equals(Model.RateTypeID, r.ID), " selected=""selected""", "") %>><%= Html.Encode(r.Name) %></option><% Next %></select></label>
    <label>Full time rate <input type="text" name="FullTimeRate" value="<%= Model.FullTimeRate %>" /></label>
    <label>Part time rate <input type="text" name="PartTimeRate" value="<%= Model.PartTimeRate %>" /></label>
    <label>Schedule detail <input type="text" name="ScheduleDetailID" value="<%= Model.ScheduleDetailID %>" /></label>
    <label><input type="checkbox" name="ScheduleDetailMatch" value="true"<%= If(Model.ScheduleDetailMatch, " checked=""checked""", "") %> /> Paid as scheduled</label>
    <input type="submit" value="Save" />
</form>
