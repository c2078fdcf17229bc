<%@ Page Title="Provider General" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<p>Current enrollment: <%= ViewData("CurrentEnrollment") %></p>
<form method="post" action="<%= Url.Action("General", "Provider", New With {.id = Model.ID}) %>" data-checks='[{"url":"<%= Url.Action("CheckForDuplicateTaxID", "Provider", New With {.id = Nothing}) %>","get":true,"with":{"ProviderTaxID":"TaxID","ProviderID":"=<%= Model.ID %>"},"flag":"isDuplicate"},{"url":"<%= Url.Action("CheckForDuplicateBankAccountNumber", "Provider", New With {.id = Nothing}) %>","get":true,"with":{"bankAccountNumber":"BankAccountNumber","providerID":"=<%= Model.ID %>"},"flag":"isDuplicate"}]'>
    <% Html.RenderPartial("_ProviderFields", Model, New ViewDataDictionary(ViewData) From {{"Fields", New String() {"Description", "APID", "TaxID", "TermNotices", "ServiceStartDate", "ServiceStopDate", "SubsidyStartDate", "SubsidyStopDate", "ContractDate", "ClassificationID", "RMRDescriptionID", "DataTransferID", "MaximumEnrollment", "VacationsAllowed", "Denied", "DenialDate", "ReasonClosed", "ZENROVEXPayment", "Stage1Payment", "DirectDeposit", "DirectDepositAccountTypeID", "DirectDepositStartDate", "DirectDepositStopDate", "BankTransitNumber", "BankAccountNumber", "RemittanceDeliveryTypeID", "AddressCode"}}}) %>
    <input type="submit" value="Save" />
</form>
</asp:Content>
