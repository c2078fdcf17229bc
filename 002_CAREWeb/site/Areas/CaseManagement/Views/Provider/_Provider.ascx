<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Provider)" %>
<%-- The provider's heading and its tabs (ProviderController's actions). --%>
<h2>Provider <%= Model.ID %>: <%= Html.Encode(Model.Name) %></h2>
<form method="post" action="<%= Url.Action("LookupID", "Provider", New With {.id = Nothing}) %>"><label for="providerID">Provider ID</label> <input type="text" id="providerID" name="providerID" /> <input type="submit" value="Go" /></form>
<form data-call method="get" action="<%= Url.Action("ShowSearch", "Provider", New With {.id = Nothing}) %>"><input type="submit" value="Search providers" /></form>
<p>
<% For Each tab In {"Show", "Status", "General", "Classroom", "Children", "Characteristics", "Contact", "Reminder", "Documents", "LaserficheDocuments", "GAIN", "Garnishments", "LogNotes", "NonOperationalDays", "Programs", "PaymentAlert", "DirectDeposit", "RateBook", "RequestForDocumentation", "Trustline", "ATSLogins"} %>
    <%= Html.ActionLink(tab, tab, "Provider", New With {.id = Model.ID}, Nothing) %> |
<% Next %>
</p>
