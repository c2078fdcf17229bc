<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Provider)" %>
<%-- The provider's heading, its tabs (ProviderController's actions) and the validation messages of the request. --%>
<h2>Provider <%= Model.ID %>: <%= Html.Encode(Model.Name) %></h2>
<p>
<% For Each tab In {"Show", "Status", "General", "Classroom", "Children", "Characteristics", "Contact", "Reminder", "Documents", "LaserficheDocuments", "GAIN", "Garnishments", "LogNotes", "NonOperationalDays", "Programs", "PaymentAlert", "DirectDeposit", "RateBook", "RequestForDocumentation", "Trustline", "ATSLogins"} %>
    <%= Html.ActionLink(tab, tab, "Provider", New With {.id = Model.ID}, Nothing) %> |
<% Next %>
</p>
<% If ViewData("ValidationErrors") IsNot Nothing Then %>
<ul class="errors"><% For Each e In ViewData("ValidationErrors") %><li><%= Html.Encode(e.Field) %>: <%= e.Message %></li><% Next %></ul>
<% End If %>
