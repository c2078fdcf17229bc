<%@ Page Title="Apply receipt" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.CashReceiptEntry)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Apply receipt <%= Html.Encode(ViewData("ReferenceNumber")) %> to invoice <%= ViewData("InvoiceID") %></h2>
    <form method="post" action="<%= Url.Action("Create") %>">
        <% For Each k In {"FamilyID", "InvoiceID", "TransactionDate", "TransactionTypeID", "PaymentMethodID", "ReferenceNumber", "TransactionAmount"} %>
        <input type="hidden" name="<%= k %>" value="<%= If(TypeOf ViewData(k) Is Date, CDate(ViewData(k)).ToString("MM/dd/yyyy"), ViewData(k)) %>" />
        <% Next %>
        <label>Program ID <input name="ProgramID" /></label> <label>Provider ID <input name="ProviderID" /></label>
        <label>Description <input name="Description" value="<%= Html.AttributeEncode(Model.Description) %>" /></label>
        <label>Amount applied <input name="AmountApplied" /></label>
        <input type="submit" value="Apply" />
    </form>
</asp:Content>
