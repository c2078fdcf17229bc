<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Schedule)" %>
<%-- The schedule's heading and its tabs (ScheduleController's actions). --%>
<h2>Schedule <%= Model.ID %>: child <%= Model.ChildID %>, provider <%= Model.ProviderID %></h2>
<form method="post" action="<%= Url.Action("LookupID", "Schedule", New With {.id = Nothing}) %>"><label for="scheduleID">Schedule ID</label> <input type="text" id="scheduleID" name="scheduleID" /> <input type="submit" value="Go" /></form>
<form data-call method="get" action="<%= Url.Action("ShowSearch", "Schedule", New With {.id = Nothing}) %>"><input type="submit" value="Search schedules" /></form>
<p>
<% For Each tab In {"Show", "Dashboard", "Regular", "Vacation", "OtherRates", "FixedFees", "NOACertificate", "Compliance", "Invoice"} %>
    <%= Html.ActionLink(tab, tab, "Schedule", New With {.id = Model.ID, .ScheduleDetailView = ViewData("ScheduleDetailView")}, Nothing) %> |
<% Next %>
    <%= Html.RouteLink("Enrollment", "ScheduleEnrollmentBase", New With {.id = Model.ID, .ScheduleDetailView = If(ViewData("ScheduleDetailView"), 0)}) %> |
    <%= Html.ActionLink("Child", "Show", "Child", New With {.id = Model.ChildID}, Nothing) %> |
    <%= Html.ActionLink("Provider", "Show", "Provider", New With {.id = Model.ProviderID}, Nothing) %>
</p>
<%-- The schedule's notifications (ViewData "ScheduleNotifications", ScheduleRepository.Notifications). --%>
<% For Each note As String In If(TryCast(ViewData("ScheduleNotifications"), IEnumerable(Of String)), New String() {}) %>
<p class="notification"><%= Html.Encode(note) %></p>
<% Next %>
