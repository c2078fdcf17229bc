<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyComplianceTask)" %>
<%-- A compliance task: completion date and memo posted to FamilyComplianceController.UpdateComplianceTask. --%>
<% Html.RenderPartial("_ValidationErrors") %>
<form data-call method="post" action="<%= Url.Action("UpdateComplianceTask", New With {.familyID = ViewData("FamilyID"), .familyComplianceID = Model.FamilyComplianceID, .ID = Model.ID}) %>">
    <p>Task: <%= Html.Encode(Model.ComplianceTask.Name) %></p>
    <p><label for="CompletionDate">Completion date</label> <%= Html.TextBox("CompletionDate", If(Model.CompletionDate.HasValue, Model.CompletionDate.Value.ToShortDateString(), "")) %></p>
    <p><label for="Memo">Memo</label> <%= Html.TextBox("Memo", Model.Memo) %></p>
    <input type="submit" value="Save" />
</form>
