<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Back to the schedule's rows: its Enrollment tab with the working copy kept (ReLoadTemp false), where Save changes stores it. --%>
<p><%= Html.RouteLink("Back to the list", "ScheduleEnrollmentBase", New With {.id = ViewData("parentId"), .ScheduleDetailView = If(ViewContext.RouteData.Values("ScheduleDetailView"), 0), .ReLoadTemp = False}) %></p>
