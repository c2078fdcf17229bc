<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A family reminder: its fields, and what FamilyReminderController.Create/Update read besides them: SubmitFromAdd
     (whether the form was the add form), SelectTasks and the assigned compliance tasks (IDs, comma separated). --%>
<% Dim adding = ViewData("Mode") Is Nothing AndAlso (Model Is Nothing OrElse Model.ID = 0) %>
<% Html.RenderPartial("_ValidationErrors") %>
<form method="post" action="<%= Url.Action(If(adding, "Create", "Update"), "FamilyReminder", New With {.Area = "CaseManagement", .familyID = ViewData("FamilyID"), .familyReminderID = If(adding, Nothing, Model.ID)}) %>">
    <input type="hidden" name="SubmitFromAdd" value="<%= adding %>" />
    <input type="hidden" name="SelectTasks" value="<%= If(ViewData("SelectTasks"), "").ToString() %>" />
    <% ' A new reminder starts at the family's primary specialist (FamilySpecialistID).
       If adding AndAlso Model IsNot Nothing AndAlso Model.SpecialistID Is Nothing AndAlso CInt(If(ViewData("FamilySpecialistID"), 0)) > 0 Then Model.SpecialistID = ViewData("FamilySpecialistID")
       Html.RenderPartial("_Fields", Model) %>
    <p><label for="assigned_tasks">Compliance tasks</label> <input type="text" id="assigned_tasks" name="assigned_tasks" /></p>
    <input type="submit" value="Save" />
</form>
<script type="text/javascript">
    // The Compliance Entry box sends one value, as Create reads it (CBool): its hidden "false" only while the box is clear.
    (function (box) {
        if (box) box.form.addEventListener("submit", function () { box.form.querySelector("input[type=hidden][name=ComplianceEntry]").disabled = box.checked; });
    })(document.querySelector("input[type=checkbox][name=ComplianceEntry]"));
</script>
