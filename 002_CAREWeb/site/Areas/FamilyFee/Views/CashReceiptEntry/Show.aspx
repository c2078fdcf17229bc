<%@ Page Title="Receipt line" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Receipt <%= Html.Encode(ViewData("ReferenceNumber")) %></h2>
    <%= Html.ValidationSummary() %>
    <% If Model IsNot Nothing Then %>
    <p id="line">Invoice <%= Model.InvoiceID %>, program <%= Html.Encode(Model.ProgramName) %>, provider <%= Html.Encode(Model.ProviderName) %>:
       balance <%= CDec(If(Model.InvoiceBalance, 0D)).ToString("0.00") %>, applied: <%= If(Model.AppliedToInvoiceDetail, "yes", "no") %></p>
    <% End If %>
</asp:Content>
