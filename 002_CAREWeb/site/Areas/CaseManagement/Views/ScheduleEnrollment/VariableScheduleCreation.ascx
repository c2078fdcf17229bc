<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.ScheduleDetailTemp)" %>
<%-- A variable schedule for the schedule: the alerts to add to its provider payment notes (GenerateVarSchedule). --%>
<form data-call method="post" action="<%= Url.Action("GenerateVarSchedule", "ScheduleEnrollment") %>">
<%= Html.Hidden("ScheduleID", ViewData("ScheduleID")) %>
<label for="CreateScheduleAlerts">CreateScheduleAlerts</label> <%= Html.TextBox("CreateScheduleAlerts", "1") %>
<label for="ScheduleAlerts">ScheduleAlerts</label> <%= Html.TextArea("ScheduleAlerts", "") %>
<p>Rate types: <% For Each r In If(ViewData("RateTypes_Criteria"), New List(Of CAREData.RateType)) %><%= Html.Encode(r.Name) %>; <% Next %></p>
<input type="submit" value="Create" />
</form>
