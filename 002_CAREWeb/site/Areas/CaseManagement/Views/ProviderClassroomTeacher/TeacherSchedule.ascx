<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The teacher's weekly schedule (ProviderClassroomTeacherSchedule's list for the teacher), its weekly hours
     (updateHours), and a day's times copied to the week's other weekdays (CopyDay, once ValidateCopy finds a day). --%>
<p><a href="<%= Url.Action("Add", "ProviderClassroomTeacherSchedule", New With {.id = Nothing, .parentId = ViewData("parentID")}) %>">Add a day</a></p>
<% Html.RenderAction("ListContent", "ProviderClassroomTeacherSchedule", New With {.parentId = ViewData("parentID")}) %>
<form data-call method="get" action="<%= Url.Action("updateHours", "ProviderClassroomTeacherSchedule", New With {.id = Nothing, .parentId = ViewData("parentID")}) %>"><input type="submit" value="Weekly hours" /></form>
<form data-call method="get" action="<%= Url.Action("CopyDay", "ProviderClassroomTeacherSchedule", New With {.id = Nothing, .parentId = Nothing}) %>"
      data-checks='[{"url":"<%= Url.Action("ValidateCopy", "ProviderClassroomTeacherSchedule", New With {.id = Nothing, .parentId = Nothing}) %>","get":true,"flag":"recordExist","ok":true,"message":"The teacher has no day to copy."}]'>
    <input type="hidden" name="TeacherID" value="<%= ViewData("parentID") %>" />
    <label>Day (1 Sunday ... 7 Saturday) <input type="text" name="Day" /></label> <label>Start <input type="text" name="StartTime" /></label>
    <label>Stop <input type="text" name="StopTime" /></label> <label>Hours <input type="text" name="Hours" /></label>
    <input type="submit" value="Copy the day to the other weekdays" />
</form>
