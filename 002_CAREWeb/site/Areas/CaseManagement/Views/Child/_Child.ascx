<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Child)" %>
<%-- The child's heading and its tabs (ChildController's actions). --%>
<h2>Child <%= Model.ID %>: <%= Html.Encode(Model.FirstName & " " & Model.LastName) %></h2>
<%-- The child's notifications (ViewData "ChildNotifications", ChildRepository.Notifications). --%>
<% For Each note As String In If(TryCast(ViewData("ChildNotifications"), IEnumerable(Of String)), New String() {}) %>
<p class="notification"><%= Html.Encode(note) %></p>
<% Next %>
<p>
<% For Each tab In {"Show", "Status", "Race", "SpecialNeeds", "Schedules", "Program", "LOA", "NoCareReason", "Transfer", "Immunization", "School", "FixedPayment", "CD9608", "EmergencyContactInfo", "Payments", "Absences"} %>
    <%= Html.ActionLink(tab, tab, "Child", New With {.id = Model.ID}, Nothing) %> |
<% Next %>
    <%= Html.ActionLink("Add schedule", "Add", "Schedule", New With {.parentId = Model.ID}, Nothing) %>
</p>
<form method="post" action="<%= Url.Action("LookupID", "Child") %>"><label for="LookupChildID">Child ID</label> <input type="text" id="LookupChildID" name="childID" />
    <span data-fill="<%= Url.Action("LookupName", "Child") %>" data-on="childID" data-get data-with='{"id":"childID"}' data-key="Name"></span> <input type="submit" value="Go to child" /></form>
