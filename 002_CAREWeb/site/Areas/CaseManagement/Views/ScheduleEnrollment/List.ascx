<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The schedule's weekly rows of one payment type (its working copy), with links to add a row, to generate the rows
     automatically and to save the changes (ScheduleEnrollmentController's routes carry ScheduleDetailView and the
     payment type code). --%>
<% Dim view = If(ViewContext.RouteData.Values("ScheduleDetailView"), 0) %>
<% Dim R = Function(action As String) Url.RouteUrl("ScheduleEnrollment", New With {.parentId = ViewData("parentId"), .ScheduleDetailView = view, .action = action, .paymentTypeCode = ViewData("paymentTypeCode")}) %>
<h3>Schedule rows (<%= ViewData("paymentTypeCode") %>)</h3>
<p>
<% ' Rows are added or generated only while no payments are made (AllowChange); generated only with the right of the schedule's page (AutoSchedRights).
   Dim allow = CBool(If(ViewData("AllowChange"), True)), auto = If(ViewContext.ParentActionViewContext Is Nothing, Nothing, ViewContext.ParentActionViewContext.ViewData("AutoSchedRights"))
   Dim generate = allow AndAlso (auto Is Nothing OrElse auto.CanView) %>
<% If ViewData("HasAddRights") = 1 AndAlso allow Then %><a href="<%= R("Add") %>">Add row</a> |<% End If %>
<% If generate Then %><a href="<%= Url.Action("GenerateAutoSchedule", "ScheduleEnrollment", New With {.scheduleID = ViewData("parentId")}) %>">Generate rows</a><% End If %>
</p>
<% ' The rows are saved to the schedule with its certification notes (the schedule's page's, as they stand) and alerts to add to its payment notes.
   Dim schedule = TryCast(If(ViewContext.ParentActionViewContext IsNot Nothing, ViewContext.ParentActionViewContext.ViewData.Model, Nothing), CAREData.Schedule) %>
<form data-call method="post" action="<%= Url.RouteUrl("ScheduleEnrollment_SaveChanges", New With {.parentId = ViewData("parentId"), .ScheduleDetailView = view}) %>">
    <label>Regular certificate notes <textarea name="RegularCertificateNotes"><%= Html.Encode(If(schedule Is Nothing, "", schedule.CertificationNoteRegular)) %></textarea></label>
    <label>Vacation certificate notes <textarea name="VacationCertificateNotes"><%= Html.Encode(If(schedule Is Nothing, "", schedule.CertificationNoteVacation)) %></textarea></label>
    <label>Alerts <textarea name="ScheduleAlerts"></textarea></label> <input type="submit" value="Save changes" />
</form>
<% Html.RenderAction("ScheduleDetailListContent", "ScheduleEnrollment", New With {.parentId = ViewData("parentId"), .paymentTypeCode = ViewData("paymentTypeCode"), .ScheduleDetailView = view}) %>
<% ' In place: the generation's criteria (fixed and variable rows), the rows' totals, the child's school hours, and the rate book's rates to pick from.
   Dim A = Function(action As String) Url.Action(action, "ScheduleEnrollment", New With {.parentId = Nothing, .ScheduleDetailView = Nothing, .paymentTypeCode = Nothing, .id = Nothing})
   Dim Q = Function(action As String, rest As String) A(action) & If(A(action).Contains("?"), "&", "?") & rest %>
<form data-call method="get" action="<%= A("AutoScheduleCriteria") %>"><input type="hidden" name="scheduleID" value="<%= ViewData("parentId") %>" />
    <% If generate Then %><input type="submit" value="Generate rows (criteria)" />
    <button type="submit" data-call formaction="<%= Q("AutoVarScheduleCriteria", "ID=0") %>">Generate variable rows (criteria)</button><% End If %>
    <button type="submit" data-call formmethod="post" formaction="<%= A("CalculateTotals") %>">Totals</button>
    <button type="submit" data-call formaction="<%= A("GetChildSchoolHours") %>">Child's school hours</button>
    <button type="submit" data-call formaction="<%= A("VariableScheduleSelection") %>">Regular or variable</button>
</form>
<form data-call method="get" action="<%= A("QuickPickScheduleRateBook") %>"><input type="hidden" name="ScheduleID" value="<%= ViewData("parentId") %>" /><input type="hidden" name="PaymentTypeCode" value="<%= ViewData("paymentTypeCode") %>" />
    <label>Rate type <input type="text" name="RateTypeID" /></label> <label>Program <input type="text" name="ProgramID" /></label>
    <% For Each f In {"Payment", "Weekend", "Evening", "SpecialNeeds"} %><label><%= f %> <select name="<%= f %>"><option value="false">No</option><option value="true">Yes</option></select></label> <% Next %>
    <input type="submit" value="Rates of the rate book" />
</form>
