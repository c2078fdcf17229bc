<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.TimeSheetEntry_subAttendance_Item)" %>
<% Html.RenderPartial("Att_Add", Model) %>
<form method="post" action="<%= Url.Action("DeleteAttendance", New With {.AttendanceID = Model.AttendanceID, .AttendanceHistoryDetailID = Model.AttendanceHistoryDetailID, .childID = ViewData("ChildID"), .providerID = ViewData("ProviderID"), .startDate = ViewData("StartDate"), .stopdate = ViewData("StopDate")}) %>"><input type="submit" value="Delete" /></form>
