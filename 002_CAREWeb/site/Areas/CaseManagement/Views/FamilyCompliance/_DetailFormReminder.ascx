<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyReviewDate)" %>
<%-- A family review reminder: the fields FamilyComplianceController.CreateReminder and UpdateReminder bind. --%>
<% Dim adding = Model.ID = 0 %>
<form data-call method="post" action="<%= Url.Action(If(adding, "CreateReminder", "UpdateReminder"), New With {.familyID = ViewData("FamilyID"), .familyComplianceID = "", .ID = If(adding, Nothing, CType(Model.ID, Object))}) %>">
    <p><label for="ReviewDate">Review date</label> <%= Html.TextBox("ReviewDate", If(Model.ReviewDate.HasValue, Model.ReviewDate.Value.ToShortDateString(), "")) %></p>
    <p><label for="ReviewMemo">Memo</label> <%= Html.TextBox("ReviewMemo", Model.ReviewMemo) %></p>
    <p><label for="CompletionDate">Completion date</label> <%= Html.TextBox("CompletionDate", If(Model.CompletionDate.HasValue, Model.CompletionDate.Value.ToShortDateString(), "")) %></p>
    <p><label for="SpecialistID">Specialist</label> <%= Html.DropDownList("SpecialistID", New SelectList(DirectCast(ViewData("Specialists"), SelectList).Items, "ID", "Name", Model.SpecialistID), "") %></p>
    <input type="submit" value="Save" />
</form>
