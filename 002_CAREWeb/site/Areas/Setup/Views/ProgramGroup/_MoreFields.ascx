<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The time sheet report format's name, shown when its ID is typed (GetAttendanceSheetReportFormatName). --%>
<p>Format: <span data-fill="<%= Url.Action("GetAttendanceSheetReportFormatName") %>" data-get data-key="name" data-on="TimeSheetReportFormatID" data-with='{"FormatID":"TimeSheetReportFormatID"}'></span></p>
