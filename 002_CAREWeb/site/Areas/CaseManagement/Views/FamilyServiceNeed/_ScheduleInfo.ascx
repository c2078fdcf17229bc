<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A new need's first week schedule, saved with the need when HasSchedule is 1 (FamilyServiceNeedController.ScheduleInfo,
     and the need's add form). --%>
<h4>Schedule</h4>
<p><label><input type="checkbox" name="HasSchedule" value="1" /> Add a schedule</label> effective <input type="text" name="EffectiveDate" />
   weekly hours <input type="text" name="WeeklyHoursTotal" /> memo <input type="text" name="Memo" /><input type="hidden" name="RowCount" value="1" /></p>
<p>Day line: <% Html.RenderPartial("~/Areas/CaseManagement/Views/FamilyServiceNeedSchedule/_NeedScheduleLine.ascx", Nothing, New ViewDataDictionary From {{"Line", "1"}}) %></p>
