<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Child)" %>
<%-- The child's heading and its tabs (ChildController's actions). --%>
<h2>Child <%= Model.ID %>: <%= Html.Encode(Model.FirstName & " " & Model.LastName) %></h2>
<p>
<% For Each tab In {"Show", "Status", "Race", "SpecialNeeds", "Schedules", "Program", "LOA", "NoCareReason", "Transfer", "Immunization", "School", "FixedPayment", "CD9608", "EmergencyContactInfo", "Payments", "Absences"} %>
    <%= Html.ActionLink(tab, tab, "Child", New With {.id = Model.ID}, Nothing) %> |
<% Next %>
    <%= Html.ActionLink("Add schedule", "Add", "Schedule", New With {.parentId = Model.ID}, Nothing) %>
</p>
