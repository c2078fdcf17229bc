<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Schedule)" %>
<%-- Copies the schedule to new dates, provider, child or classroom (CopySchedule). --%>
<% If CInt(If(ViewData("newScheduleID"), 0)) > 0 Then %><p>New schedule: <%= Html.ActionLink(CStr(ViewData("newScheduleID")), "Show", "Schedule", New With {.id = ViewData("newScheduleID")}, Nothing) %></p><% End If %>
<form method="post" action="<%= Url.Action("CopySchedule", "Schedule") %>" data-checks='[{"url":"<%= Url.Action("ValidateProviderHoldPayments", "Schedule") %>","get":true,"with":{"ProviderId":"NewProviderID"},"message":"The provider&#39;s payments are on hold: its schedules are not copied."},{"url":"<%= Url.Action("ValidateInactiveProvider", "Schedule") %>","get":true,"with":{"ProviderID":"NewProviderID","StartDate":"NewStartDate","StopDate":"Newstopdate","IsCopy":"=1"},"flag":"invalidPvMsg","says":"invalidPvMsg"}]'>
<%= Html.AntiForgeryToken() %>
<%= Html.Hidden("ScheduleID", Model.ID) %>
<label for="OldSchedStopDate">OldSchedStopDate</label> <%= Html.TextBox("OldSchedStopDate", Model.StopDate) %>
<label for="NewStartDate">NewStartDate</label> <%= Html.TextBox("NewStartDate", ViewData("NewStartDate")) %>
<label for="Newstopdate">Newstopdate</label> <%= Html.TextBox("Newstopdate", ViewData("NewStopDate")) %>
<label for="NewProviderID">NewProviderID</label> <%= Html.TextBox("NewProviderID", ViewData("OldSchedProviderID")) %> <%= Html.Encode(ViewData("OldSchedProviderName")) %>
<label for="NewChildID">NewChildID</label> <%= Html.TextBox("NewChildID", Model.ChildID) %>
<label for="NewClassroomID">NewClassroomID</label> <%= Html.TextBox("NewClassroomID", ViewData("OldSchedClassroomID")) %>
<input type="submit" value="Copy" />
</form>
