<%@ Page Title="New provider" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>New provider</h2>
<form method="post" action="<%= Url.Action("Create", "Provider") %>" data-checks='[{"url":"<%= Url.Action("CheckForDuplicateTaxID", "Provider", New With {.id = Nothing}) %>","get":true,"with":{"ProviderTaxID":"TaxID","ProviderID":"=<%= Model.ID %>"},"flag":"isDuplicate"},{"url":"<%= Url.Action("CheckForDuplicateBankAccountNumber", "Provider", New With {.id = Nothing}) %>","get":true,"with":{"bankAccountNumber":"BankAccountNumber","providerID":"=<%= Model.ID %>"},"flag":"isDuplicate"}]'>
    <% Html.RenderPartial("_ProviderFields", Model) %>
    <input type="submit" value="Save" />
</form>
</asp:Content>
