<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Another line of the schedule's form, its number the form's new count of lines (RowCount) and the last line (ScheduleID) that DetailNew adds to. --%>
<% Dim n = Model.GetType().GetProperty("ScheduleID").GetValue(Model, Nothing) %>
<p><input type="hidden" name="RowCount" value="<%= n %>" /><input type="hidden" name="ScheduleID" value="<%= n %>" />
<% Html.RenderPartial("_NeedScheduleLine", Nothing, New ViewDataDictionary From {{"Line", n}}) %></p>
