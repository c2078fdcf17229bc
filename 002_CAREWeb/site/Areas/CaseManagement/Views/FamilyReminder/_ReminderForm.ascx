<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A family reminder: its fields, and what FamilyReminderController.Create/Update read besides them: SubmitFromAdd
     (whether the form was the add form) and SelectTasks. A saved reminder's compliance tasks are chosen in place
     (TaskSelector, saved by UpdateTasks: Update refuses a compliance entry without them), listed on their own page
     (FamilyComplianceTask/List) and marked complete (MarkComplete). --%>
<% Dim adding = ViewData("Mode") Is Nothing AndAlso (Model Is Nothing OrElse Model.ID = 0) %>
<% Html.RenderPartial("_ValidationErrors") %>
<form method="post" action="<%= Url.Action(If(adding, "Create", "Update"), "FamilyReminder", New With {.Area = "CaseManagement", .familyID = ViewData("FamilyID"), .familyReminderID = If(adding, Nothing, Model.ID)}) %>">
    <input type="hidden" name="SubmitFromAdd" value="<%= adding %>" />
    <input type="hidden" name="SelectTasks" value="<%= If(ViewData("SelectTasks"), "").ToString() %>" />
    <% ' A new reminder starts at the family's primary specialist (FamilySpecialistID).
       If adding AndAlso Model IsNot Nothing AndAlso Model.SpecialistID Is Nothing AndAlso CInt(If(ViewData("FamilySpecialistID"), 0)) > 0 Then Model.SpecialistID = ViewData("FamilySpecialistID")
       ' The due date is required where the option says so (RequireDueDate).
       If CInt(If(ViewData("RequireDueDate"), 0)) = 1 Then ViewData("FieldAttributes_DueDate") = New Dictionary(Of String, Object) From {{"data-required", "data-required"}}
       Html.RenderPartial("_Fields", Model) %>
    <input type="submit" value="Save" />
</form>
<% If Not adding Then %>
<form data-call method="get" action="<%= Url.Action("TaskSelector", "FamilyReminder", New With {.Area = "CaseManagement", .familyID = ViewData("FamilyID"), .familyReminderID = Model.ID}) %>"><input type="submit" value="Compliance tasks" /></form>
<p><a href="<%= Url.Action("List", "FamilyComplianceTask", New With {.Area = "CaseManagement", .familyID = ViewData("FamilyID"), .familyComplianceID = Model.ID, .parentId = Model.ID}) %>">The reminder's tasks</a></p>
<% Dim tasks = CType(Model, CAREData.FamilyReminder).FamilyComplianceTasks
   If tasks IsNot Nothing AndAlso tasks.Count > 0 Then %>
<form data-call method="post" action="<%= Url.Action("MarkComplete", "FamilyComplianceTask", New With {.Area = "CaseManagement", .familyID = ViewData("FamilyID"), .familyComplianceID = Model.ID}) %>">
    <select name="familyComplianceTaskID"><% For Each t In tasks %><option value="<%= t.ID %>"><%= Html.Encode(If(t.ComplianceTask Is Nothing, "Task " & t.ComplianceTaskID, t.ComplianceTask.Name)) %><%= If(t.CompletionDate.HasValue, " (done " & t.CompletionDate.Value.ToShortDateString() & ")", "") %></option><% Next %></select>
    <input type="submit" value="Mark complete" />
</form>
<% End If %>
<% End If %>
<% Html.RenderPartial("_ComplianceEntryBox") %>
