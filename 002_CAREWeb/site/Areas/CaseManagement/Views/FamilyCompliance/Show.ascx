<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyCompliance)" %>
<%-- A compliance (FamilyComplianceController.Show/Edit, and Update's answer): due date and specialist posted to Update in place,
     its tasks with their own edit forms, opened in place. --%>
<% Html.RenderPartial("_ValidationErrors") %>
<form data-call method="post" action="<%= Url.Action("Update", New With {.familyID = ViewData("FamilyID"), .familyComplianceID = "", .ID = Model.ID}) %>">
    <p><label for="DueDate">Due date</label> <%= Html.TextBox("DueDate", Model.DueDate.ToShortDateString()) %></p>
    <p><label for="SpecialistID">Specialist</label> <%= Html.DropDownList("SpecialistID", New SelectList(DirectCast(If(ViewData("Specialists"), New SelectList(If(Model.Specialist Is Nothing, New CAREData.Specialist() {}, {Model.Specialist}))), SelectList).Items, "ID", "Name", Model.SpecialistID), "") %></p>
    <input type="submit" value="Save" />
</form>
<table>
    <tr><th>Task</th><th>Memo</th><th>Completed</th><th></th></tr>
    <% For Each task In Model.FamilyComplianceTasks %>
    <tr><td><%= Html.Encode(task.ComplianceTask.Name) %></td><td><%= Html.Encode(task.Memo) %></td>
        <td><%= If(task.CompletionDate.HasValue, task.CompletionDate.Value.ToShortDateString(), "") %></td>
        <td><form data-call method="get" action="<%= Url.Action("EditComplianceTask", New With {.familyID = ViewData("FamilyID"), .familyComplianceID = "", .familyComplianceTaskID = task.ID}) %>"><input type="submit" value="Edit" /></form>
            <form data-call method="post" action="<%= Url.Action("MarkComplete", "FamilyComplianceTask", New With {.familyID = ViewData("FamilyID"), .familyComplianceID = Model.ID, .familyComplianceTaskID = task.ID}) %>"><input type="submit" value="Mark complete" /></form></td></tr>
    <% Next %>
</table>
