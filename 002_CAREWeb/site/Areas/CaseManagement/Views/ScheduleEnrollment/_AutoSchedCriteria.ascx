<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Generates the schedule's weekly rows from the family's need (GenerateAutoSchedule). --%>
<form data-call method="get" action="<%= Url.Action("GenerateAutoSchedule", "ScheduleEnrollment") %>">
<%= Html.Hidden("scheduleID", ViewData("ScheduleID")) %>
<input type="submit" value="Generate" />
</form>
