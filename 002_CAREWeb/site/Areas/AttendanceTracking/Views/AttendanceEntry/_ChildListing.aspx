<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage" %>
<%-- The child listing's criteria: a provider's children over the dates (ChildListingSummary). --%>
<form method="get" action="<%= Url.Action("ChildListingSummary") %>">
    <label>Provider ID <input name="ProviderID" /></label> <label>Classroom ID <input name="ClassroomID" /></label>
    <label>Start <input name="StartDate" value="<%= CDate(ViewData("StartDate")).ToString("MM/dd/yyyy") %>" /></label>
    <label>Stop <input name="Stopdate" value="<%= CDate(ViewData("StopDate")).ToString("MM/dd/yyyy") %>" /></label>
    <label>Attendance <select name="AttendanceEntered"><option value="0">All</option><option value="1">Entered</option><option value="2">Not entered</option></select></label>
    <input type="submit" value="List" />
</form>
