<%@ Page Title="Schedule" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<% If ViewData("NOATemplateCount") IsNot Nothing AndAlso CInt(ViewData("NOATemplateCount")) > 0 Then %>
<p>NOA templates to generate: <%= ViewData("NOATemplateCount") %> (effective <%= ViewData("EffectiveDate") %>)</p>
<% End If %>
<form method="post" action="<%= Url.Action("Update", "Schedule", New With {.id = Model.ID}) %>" data-checks='[{"url":"<%= Url.Action("ValidateInactiveProvider") %>","get":true,"with":{"IsCopy":"=0"},"flag":"invalidPvMsg","says":"invalidPvMsg"},{"url":"<%= Url.Action("MaximumEnrollmentCheck") %>","get":true,"flag":"MaxProvider","message":"The provider is at its maximum enrollment."},{"url":"<%= Url.Action("MaximumEnrollmentCheck") %>","get":true,"flag":"MaxClassroom","message":"The classroom is at its maximum enrollment."},{"url":"<%= Url.Action("AttendanceHistoryDateConflict") %>","get":true,"with":{"CheckOption":"=0"},"flag":"result","message":"The child has attendance with the provider outside the schedule&#39;s dates."},{"url":"<%= Url.Action("ValidateDivision", New With {.id = Nothing}) %>","get":true,"with":{"ScheduleId":"=<%= Model.ID %>"},"ok":true,"message":"The schedule&#39;s division is not valid."}]'>
    <% Html.RenderPartial("_ScheduleFields", Model) %>
    <% Html.RenderPartial("_ProviderData") %>
    <input type="submit" value="Save" />
</form>
<form data-call method="post" action="<%= Url.Action("Delete", "Schedule", New With {.id = Model.ID}) %>"><input type="submit" value="Delete" /></form>
<form data-call method="get" action="<%= Url.Action("ViewUpdateActivity", New With {.lngID = Model.ID}) %>"><input type="submit" value="History" /></form>
<p><%= Html.ActionLink("Details", "Details", "Schedule", New With {.id = Model.ID}, Nothing) %></p>
<form data-call method="get" action="<%= Url.Action("CopyScheduleCriteria", "Schedule", New With {.id = Nothing, .ScheduleID = Model.ID, .OldSchedProviderID = Model.ProviderID, .OldSchedProviderName = If(Model.Provider Is Nothing, "", Model.Provider.Name), .OldSchedProviderTypeID = If(Model.Provider Is Nothing, Nothing, Model.Provider.ProviderTypeID), .OldSchedClassroomID = Model.ClassroomID}) %>"><input type="submit" value="Copy the schedule" /></form>
<form data-call method="get" action="<%= Url.Action("NOATemplateSelection", "Schedule", New With {.id = Nothing, .ChildID = Model.ChildID}) %>">
    <label>NOA effective <input type="text" name="EffectiveDate" /></label> <label>category code <input type="text" name="NOACategoryCode" /></label>
    <label>option <input type="text" name="GenerateNOAOption" value="0" /></label> <input type="submit" value="NOA templates" />
    <label>template (0: the category's) <input type="text" name="TemplateID" value="0" /></label> <button type="submit" data-call formaction="<%= Url.Action("GenerateNOA", "Schedule", New With {.id = Nothing, .ChildID = Model.ChildID}) %>">Generate the NOA</button>
</form>
<form data-call method="get" action="<%= Url.Action("UpdatePaymentNotesStatus", "Schedule", New With {.id = Nothing}) %>">
    <label>Payment note <input type="text" name="statusID" /></label> <label>read <select name="Read"><option value="1">Yes</option><option value="0">No</option></select></label> <input type="submit" value="Mark the payment note" />
</form>
</asp:Content>
