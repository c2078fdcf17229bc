<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Family)" %>
<%-- The family case file's heading and its tabs (the FamilyController actions that show one family). --%>
<h2>Family <%= Model.ID %>: <%= Html.Encode(Model.PrimaryFirstName & " " & Model.PrimaryLastName) %></h2>
<% If ViewData("RedFlagStatus") = True Then %><p class="error">This family is red-flagged.</p><% End If %>
<%-- The family's notifications (ViewData "FamilyNotifications", FamilyRepository.Notifications). --%>
<% For Each note As String In If(TryCast(ViewData("FamilyNotifications"), IEnumerable(Of String)), New String() {}) %>
<p class="notification"><%= Html.Encode(note) %></p>
<% Next %>
<p id="familytabs">
<% For Each tab In New String() {"Show", "Dashboard", "CaseInformation", "CalWORKs", "CalWORKsHistory", "Contact", "CaseNumber", "CaseNotes", "Children", "Compliance", "DivisionHistory", "Documents", "LaserficheDocuments", "Eligibility", "Employment", "School", "IncomeFee", "FamilyFee", "NeedStatus", "ServiceNeed", "NOA", "PaymentPlan", "PaymentPlanQueue", "Reminders", "SocialWorker", "Specialists", "StatusEntry", "ATSLogins", "Transfer"} %>
    <%= Html.ActionLink(If(tab = "Show", "Parent information", tab), tab, "Family", New With {.Area = "CaseManagement", .id = Model.ID}, Nothing) %> |
<% Next %>
</p>
<form method="post" action="<%= Url.Action("LookupID", "Family", New With {.Area = "CaseManagement"}) %>"><label for="LookupFamilyID">Family ID</label> <input type="text" id="LookupFamilyID" name="familyID" />
    <span data-fill="<%= Url.Action("LookupName", "Family", New With {.Area = "CaseManagement"}) %>" data-on="familyID" data-get data-with='{"id":"familyID"}' data-key="name"></span> <input type="submit" value="Go to family" /></form>
