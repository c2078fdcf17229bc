<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyServiceNeedSchedule)" %>
<%-- A service need's week schedule (FamilyServiceNeedScheduleController): a new one posts to CreateSchedule, an
     existing one to UpdateSchedule (NeedID, NeedScheduleID, FamilyID, EffectiveDate, WeeklyHoursTotal, Memo and new
     lines Hours1 ...); an existing line is changed through UpdateDetail and removed through DeleteDetail. --%>
<% Dim adding = Model.ID = 0
   Dim needID = If(adding, ViewData("parentId"), Model.FamilyServiceNeedID)
   Dim need = If(adding, Nothing, Model.FamilyServiceNeed) %>
<% Html.RenderPartial("_ValidationErrors") %>
<form data-call method="post" action="<%= Url.Action(If(adding, "CreateSchedule", "UpdateSchedule")) %>">
    <input type="hidden" name="NeedID" value="<%= needID %>" /><input type="hidden" name="NeedScheduleID" value="<%= Model.ID %>" />
    <input type="hidden" name="FamilyID" value="<%= If(need Is Nothing, If(ViewData("FamilyID"), Request.QueryString("FamilyID")), need.FamilyID) %>" />
    <p><label for="EffectiveDate">Effective date</label> <input type="text" id="EffectiveDate" name="EffectiveDate" value="<%= If(adding, "", Model.EffectiveDate.ToShortDateString()) %>" />
       <label for="WeeklyHoursTotal">Weekly hours</label> <input type="text" id="WeeklyHoursTotal" name="WeeklyHoursTotal" value="<%= Model.WeeklyHours %>" />
       <label for="Memo">Memo</label> <input type="text" id="Memo" name="Memo" value="<%= Html.Encode(Model.Memo) %>" /></p>
    <p><input type="hidden" name="RowCount" value="1" /><input type="hidden" name="ScheduleID" value="1" />New line: <% Html.RenderPartial("_NeedScheduleLine", Nothing, New ViewDataDictionary From {{"Line", "1"}}) %></p>
    <input type="submit" value="Save" data-checks='[{"url":"<%= Url.Action("ValidateEffectiveDate") %>","get":true,"with":{"ID":"NeedScheduleID"},"flag":"result","message":"The need has a schedule of this effective date."}]' />
    <button type="submit" data-call formmethod="get" formaction="<%= Url.Action("DetailNew") %>">Another line</button>
</form>
<% If Not adding Then
       For Each line In Model.tblFamilyServiceNeedScheduleDetails %>
<form method="post" action="<%= Url.Action("UpdateDetail") %>"><input type="hidden" name="id" value="<%= line.ID %>" />
    <% Html.RenderPartial("_NeedScheduleLine", line, New ViewDataDictionary) %>
    weekly <input type="text" name="WeeklyHours" value="<%= line.WeeklyHours %>" /> <input type="submit" value="Save line" /></form>
<form data-call method="post" action="<%= Url.Action("DeleteDetail", New With {.id = line.ID}) %>"><input type="submit" value="Delete line" /></form>
<%     Next
   End If %>
