<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A day/time line of an employment or school schedule's working copy (FamilyEmploymentScheduleDetailController,
     FamilySchoolScheduleDetailController): Add posts to Create, Show/Edit to Update (the bound Variable, StartTime,
     StopTime, Hours, WeeklyHours; a school line's days as Sunday ... Saturday); an employment line's days (Sun ... Sat) post to detailDays; ListContent lists the
     lines with their delete buttons; WeekDaysPopup offers the days. --%>
<% Dim ctl = CStr(ViewContext.RouteData.Values("controller"))
   Dim k = ctl.Replace("Family", "").Replace("ScheduleDetail", "")
   Dim schedKey = "Family" & k & "ScheduleID", lineKey = "Family" & k & "ScheduleDetailID"
   Dim action = CStr(ViewContext.RouteData.Values("action"))
   Dim t = Function(v As Object) If(v Is Nothing, "", CDate(v).ToString("HH:mm"))
   Dim days = {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"} %>
<% Html.RenderPartial("_ValidationErrors") %>
<%= Html.ValidationSummary() %>
<% If action = "WeekDaysPopup" Then %>
<p>Weekly hours: <%= Html.Encode(ViewData("WeeklyHours")) %></p>
<p><% For Each dayName In days %><label><%= Html.CheckBox(dayName, CBool(ViewData(dayName))) %> <%= dayName %></label> <% Next %></p>
<% ElseIf action = "List" Then %>
<% Html.RenderAction("ListContent", New RouteValueDictionary From {{schedKey, ViewData(schedKey)}, {"family" & k & "ID", ViewData("family" & k & "ID")}}) %>
<% ElseIf action = "ListContent" Then %>
<table>
    <tr><th>Variable</th><th>Start</th><th>Stop</th><th>Hours</th><th>Weekly hours</th><th>Days</th><th></th></tr>
    <% For Each l In Model
           Dim q = "?" & schedKey & "=" & ViewData(schedKey) & "&" & lineKey & "=" & l.ID
           Dim lineDays As IEnumerable(Of Object) = l.GetType().GetProperty("Family" & k & "ScheduleDetailDaysTemp").GetValue(l, Nothing) %>
    <tr><td><%= l.Variable %></td><td><%= t(l.StartTime) %></td><td><%= t(l.StopTime) %></td><td><%= l.Hours %></td><td><%= l.WeeklyHours %></td>
        <td><%= String.Join(" ", lineDays.Select(Function(x) days(CInt(x.DayID) - 1))) %></td>
        <td><a href="<%= Url.Action("Show", ctl) & q %>">Edit</a>
            <form data-call method="post" action="<%= Url.Action("Delete", ctl) & q %>"><input type="submit" value="Delete" /></form></td></tr>
    <% Next %>
</table>
<% Else
       Dim adding = action = "Add" %>
<form method="post" action="<%= Url.Action(If(adding, "Create", "Update")) & "?" & schedKey & "=" & ViewData(schedKey) & If(adding, "", "&" & lineKey & "=" & Model.ID) %>">
    <p><label><%= Html.CheckBox("Variable", CBool(Model.Variable)) %> Variable</label></p>
    <p><label for="StartTime">Start</label> <%= Html.TextBox("StartTime", t(Model.StartTime)) %> <label for="StopTime">Stop</label> <%= Html.TextBox("StopTime", t(Model.StopTime)) %></p>
    <p><label for="Hours">Hours</label> <%= Html.TextBox("Hours", Model.Hours) %> <label for="WeeklyHours">Weekly hours</label> <%= Html.TextBox("WeeklyHours", Model.WeeklyHours) %></p>
    <% If k = "School" Then
           Dim schoolDays As IEnumerable(Of Object) = Model.FamilySchoolScheduleDetailDaysTemp %>
    <p><% For i = 0 To 6 %><label><%= Html.CheckBox(Globalization.CultureInfo.InvariantCulture.DateTimeFormat.DayNames(i), schoolDays.Any(Function(x) CInt(x.DayID) = i + 1)) %> <%= days(i) %></label> <% Next %></p>
    <% End If %>
    <input type="submit" value="Save" />
</form>
<% If Not adding AndAlso k = "Employment" Then
       Dim lineDays As IEnumerable(Of Object) = Model.FamilyEmploymentScheduleDetailDaysTemp %>
<form data-call method="post" action="<%= Url.Action("detailDays") & "?" & schedKey & "=" & ViewData(schedKey) & "&" & lineKey & "=" & Model.ID %>">
    <p><% For i = 0 To 6 %><label><%= Html.CheckBox(days(i), lineDays.Any(Function(x) CInt(x.DayID) = i + 1)) %> <%= days(i) %></label> <% Next %>
       <input type="submit" value="Save days" /></p>
</form>
<% End If %>
<% Dim sched = If(adding, Nothing, Model.GetType().GetProperty("Family" & k & "Schedule").GetValue(Model, Nothing))
   If sched IsNot Nothing Then ' The line stays in the working copy until its schedule is saved (Update), from here as it stands. %>
<form method="post" action="<%= Url.Action("Update", "Family" & k & "Schedule") & "?Header=&family" & k & "ID=" & sched.GetType().GetProperty("Family" & k & "ID").GetValue(sched, Nothing) & "&" & schedKey & "=" & sched.ID %>">
    <%= Html.Hidden("EffectiveDate", CDate(sched.EffectiveDate).ToShortDateString()) %><%= Html.Hidden("WeeklyHours_Total", sched.WeeklyHours) %><%= Html.Hidden("Memo", sched.Memo) %>
    <input type="submit" value="Save the schedule with its lines" />
</form>
<% End If %>
<% End If %>
