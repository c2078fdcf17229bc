<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The teacher's weekly schedule (ProviderClassroomTeacherSchedule's list for the teacher). --%>
<% Html.RenderAction("ListContent", "ProviderClassroomTeacherSchedule", New With {.parentId = ViewData("parentID")}) %>
