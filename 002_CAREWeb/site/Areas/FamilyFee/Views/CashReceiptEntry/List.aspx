<%@ Page Title="Invoice lines" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Invoice <%= ViewData("InvoiceID") %> for receipt <%= Html.Encode(ViewData("ReferenceNumber")) %></h2>
    <% Html.RenderAction("ListContent", New With {.familyID = ViewData("FamilyID"), .invoiceID = ViewData("InvoiceID"), .transactionDate = ViewData("TransactionDate"),
           .transactionTypeID = ViewData("TransactionTypeID"), .paymentMethodID = ViewData("PaymentMethodID"), .referenceNumber = ViewData("ReferenceNumber"), .transactionAmount = ViewData("TransactionAmount")}) %>
    <p><%= Html.ActionLink("Apply to a line", "Add", New With {.familyID = ViewData("FamilyID"), .invoiceID = ViewData("InvoiceID"), .transactionDate = ViewData("TransactionDate"),
           .transactionTypeID = ViewData("TransactionTypeID"), .paymentMethodID = ViewData("PaymentMethodID"), .referenceNumber = ViewData("ReferenceNumber"), .transactionAmount = ViewData("TransactionAmount")})%></p>
</asp:Content>
