<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The employment and school week schedules (FamilyEmploymentScheduleController, FamilySchoolScheduleController):
     one partial for both, the kind taken from the controller's name. Add posts EffectiveDate, WeeklyHours and Memo to
     Create; Show posts EffectiveDate, WeeklyHours_Total and Memo to Update and lists the schedule's day/time lines
     (the working copy the detail controller edits); ListContent lists the schedules with their delete buttons. --%>
<% Dim ctl = CStr(ViewContext.RouteData.Values("controller"))
   Dim k = ctl.Replace("Family", "").Replace("Schedule", "")
   Dim parentKey = "family" & k & "ID", schedKey = "Family" & k & "ScheduleID"
   Dim action = CStr(ViewContext.RouteData.Values("action"))
   Dim d = Function(v As Object) If(v Is Nothing, "", CDate(v).ToShortDateString())
   Dim q = "?Header=" & Url.Encode(CStr(If(ViewData("Header"), ""))) & "&" & parentKey & "="
   ' The employment schedule's rights (ViewData AllSecurityRights): its Add, Save and Delete are offered only where allowed.
   Dim rights = TryCast(ViewData("AllSecurityRights"), IDictionary(Of String, CAREData.SecurityRight))
   Dim may = Function(what As Func(Of CAREData.SecurityRight, Boolean)) rights Is Nothing OrElse Not rights.ContainsKey("FamilyEmploymentScheduleForm") OrElse what(rights("FamilyEmploymentScheduleForm")) %>
<% Html.RenderPartial("_ValidationErrors") %>
<% If action = "Add" Then %>
<form method="post" action="<%= Url.Action("Create") & q & ViewData(parentKey) %>">
    <input type="hidden" name="ShowAdd" value="True" />
    <p><label for="EffectiveDate">Effective date</label> <%= Html.TextBox("EffectiveDate", d(Model.EffectiveDate)) %></p>
    <p><label for="WeeklyHours">Weekly hours</label> <%= Html.TextBox("WeeklyHours", Model.WeeklyHours) %></p>
    <p><label for="Memo">Memo</label> <%= Html.TextBox("Memo", Model.Memo) %></p>
    <% If may(Function(r) r.CanAdd) Then %><input type="submit" value="Save" /><% End If %>
</form>
<% ElseIf action = "Show" Then
       Dim parentID = Model.GetType().GetProperty("Family" & k & "ID").GetValue(Model, Nothing) %>
<form method="post" action="<%= Url.Action("Update") & q & parentID & "&" & schedKey & "=" & Model.ID %>">
    <p><label for="EffectiveDate">Effective date</label> <%= Html.TextBox("EffectiveDate", d(Model.EffectiveDate)) %></p>
    <p><label for="WeeklyHours_Total">Weekly hours</label> <%= Html.TextBox("WeeklyHours_Total", Model.WeeklyHours) %></p>
    <p><label for="Memo">Memo</label> <%= Html.TextBox("Memo", Model.Memo) %></p>
    <% If may(Function(r) r.CanEdit) Then %><input type="submit" value="Save" /><% End If %>
</form>
<% If k = "School" Then ' A schedule left with no weekly hours is removed (ValidateSchoolSchedule); the lines read again from the saved schedule (RefreshTempSched). %>
<form data-call method="get" action="<%= Url.Action("ValidateSchoolSchedule") & "?FamilyschoolScheduleID=" & Model.ID %>"><input type="submit" value="Done (a schedule of no hours is removed)" /></form>
<form data-call method="get" action="<%= Url.Action("RefreshTempSched", ctl & "Detail") & "?ID=" & Model.ID %>"><input type="submit" value="Read the lines again from the saved schedule" /></form>
<% End If %>
<h4>Day and time lines</h4>
<p><a href="<%= Url.Action("Add", ctl & "Detail") & "?" & schedKey & "=" & Model.ID %>">Add a line</a></p>
<% Html.RenderAction("ListContent", ctl & "Detail", New RouteValueDictionary From {{schedKey, Model.ID}, {parentKey, parentID}}) %>
<% ElseIf action = "List" Then %>
<% If may(Function(r) r.CanAdd) Then %><p><a href="<%= Url.Action("Add") & q & ViewData(parentKey) %>">Add a schedule</a></p><% End If %>
<% Html.RenderAction("ListContent", New RouteValueDictionary From {{parentKey, ViewData(parentKey)}, {"Header", ViewData("header")}}) %>
<% Else %>
<table>
    <tr><th>Effective date</th><th>Weekly hours</th><th>Memo</th><th></th></tr>
    <% For Each s In Model %>
    <tr><td><%= d(s.EffectiveDate) %></td><td><%= s.WeeklyHours %></td><td><%= Html.Encode(s.Memo) %></td>
        <td><a href="<%= Url.Action("Show", ctl) & q & ViewData(parentKey) & "&" & schedKey & "=" & s.ID %>">Edit</a>
            <% If may(Function(r) r.CanDelete) Then %><form data-call method="post" action="<%= Url.Action("Delete", ctl) & "?" & schedKey & "=" & s.ID %>"><input type="submit" value="Delete" /></form><% End If %></td></tr>
    <% Next %>
</table>
<% End If %>
