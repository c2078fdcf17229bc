<%@ Page Title="Provider" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<form method="post" action="<%= Url.Action("Update", "Provider", New With {.id = Model.ID}) %>" data-checks='[{"url":"<%= Url.Action("CheckForDuplicateTaxID", "Provider", New With {.id = Nothing}) %>","get":true,"with":{"ProviderTaxID":"TaxID","ProviderID":"=<%= Model.ID %>"},"flag":"isDuplicate"},{"url":"<%= Url.Action("CheckForDuplicateBankAccountNumber", "Provider", New With {.id = Nothing}) %>","get":true,"with":{"bankAccountNumber":"BankAccountNumber","providerID":"=<%= Model.ID %>"},"flag":"isDuplicate"}]'>
    <% Html.RenderPartial("_ProviderFields", Model) %>
    <input type="submit" value="Save" />
</form>
<form data-call method="post" action="<%= Url.Action("Delete", "Provider", New With {.id = Model.ID}) %>"><input type="submit" value="Delete" /></form>
<form data-call method="get" action="<%= Url.Action("ViewUpdateActivity", New With {.lngID = Model.ID}) %>"><input type="submit" value="History" /></form>
</asp:Content>
