<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The schedule's weekly rows of one payment type (its working copy), with links to add a row, to generate the rows
     automatically and to save the changes (ScheduleEnrollmentController's routes carry ScheduleDetailView and the
     payment type code). --%>
<% Dim view = If(ViewContext.RouteData.Values("ScheduleDetailView"), 0) %>
<% Dim R = Function(action As String) Url.RouteUrl("ScheduleEnrollment", New With {.parentId = ViewData("parentId"), .ScheduleDetailView = view, .action = action, .paymentTypeCode = ViewData("paymentTypeCode")}) %>
<h3>Schedule rows (<%= ViewData("paymentTypeCode") %>)</h3>
<p>
<% If ViewData("HasAddRights") = 1 Then %><a href="<%= R("Add") %>">Add row</a> |<% End If %>
<a href="<%= Url.Action("GenerateAutoSchedule", "ScheduleEnrollment", New With {.scheduleID = ViewData("parentId")}) %>">Generate rows</a> |
<a href="<%= Url.RouteUrl("ScheduleEnrollment_SaveChanges", New With {.parentId = ViewData("parentId"), .ScheduleDetailView = view}) %>">Save changes</a>
</p>
<% Html.RenderAction("ScheduleDetailListContent", "ScheduleEnrollment", New With {.parentId = ViewData("parentId"), .paymentTypeCode = ViewData("paymentTypeCode"), .ScheduleDetailView = view}) %>
