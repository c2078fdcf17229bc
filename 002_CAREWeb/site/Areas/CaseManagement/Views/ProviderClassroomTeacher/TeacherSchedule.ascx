<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The teacher's weekly schedule (ProviderClassroomTeacherSchedule's list for the teacher). --%>
<% Html.RenderAction("List", "ProviderClassroomTeacherSchedule", New With {.parentId = ViewData("parentID")}) %>
