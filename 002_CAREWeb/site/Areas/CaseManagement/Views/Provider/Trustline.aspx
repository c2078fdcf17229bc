<%@ Page Title="Provider Trustline" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<form data-call method="get" action="<%= Url.Action("ShowProviderTrustline", "Provider", New With {.id = Nothing}) %>"><input type="submit" value="Search trustlines" /></form>
<p>Packet due days: <%= ViewData("DatePacketGivenDaysToAdd") %></p>
<% Html.RenderAction("TrustLineCaseNumberListing", "Provider", New With {.ProviderID = Model.ID}) %>
<form method="post" action="<%= Url.Action("UpdateTrustline", "Provider", New With {.id = Model.ID}) %>">
    <% Html.RenderPartial("_ProviderFields", Model, New ViewDataDictionary(ViewData) From {{"Fields", New String() {"SecondaryID", "DatePacketGiven", "TrustlinePacketDueDate", "TrustlineResultID", "TrustlineResultDate", "TrustlineApproval", "TrustlineReAppDate", "TrustlineReturnedForCorrectionDate", "TrustlineForwardToDOJDate", "TrustlineReturnedDate", "CaseNumber", "TrustlineSpecialistID", "TrustlineNotes"}}}) %>
    <input type="submit" value="Save" />
</form>
</asp:Content>
