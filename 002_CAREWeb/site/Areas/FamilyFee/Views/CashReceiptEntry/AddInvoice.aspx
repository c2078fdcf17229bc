<%@ Page Title="New invoice" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>New invoice <%= ViewData("InvoiceID") %> for receipt <%= Html.Encode(ViewData("ReferenceNumber")) %></h2>
    <p><%= Html.Encode(ViewData("TransactionType")) %> <%= Html.Encode(ViewData("PaymentMethod")) %></p>
    <%-- CreateInvoice enters the receipt's own invoice line with the amount applied to it. --%>
    <form method="post" action="<%= Url.Action("CreateInvoice") %>" <% Html.RenderPartial("_FormRules", Nothing, New ViewDataDictionary From {{"ClientSideValidations", ViewData("ClientSideValidations_Invoice")}}) %>>
        <% For Each k In {"FamilyID", "InvoiceID", "TransactionDate", "TransactionTypeID", "PaymentMethodID", "ReferenceNumber", "TransactionAmount"} %>
        <input type="hidden" name="<%= k %>" value="<%= If(TypeOf ViewData(k) Is Date, CDate(ViewData(k)).ToString("MM/dd/yyyy"), ViewData(k)) %>" />
        <% Next %>
        <label>Program ID <input name="ProgramID" /></label> <label>Provider ID <input name="ProviderID" /></label>
        <label>Description <input name="Description" value="<%= Html.AttributeEncode(ViewData("Description")) %>" /></label>
        <label>Amount applied <input name="AmountApplied" /></label>
        <input type="submit" value="Add" />
    </form>
</asp:Content>
