<%@ Page Title="Funding source transfer" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Funding source transfer</h2>
    <table>
        <tr><th>Voucher</th><th>Child</th><th>Program</th><th>Total</th></tr>
        <% For Each item In CType(ViewData("Listing"), IEnumerable(Of CAREData.ProviderPaymentHistory_FundingSourceTransferPaymentItem)) %>
        <tr><td><%= item.VoucherID %></td><td><%= Html.Encode(item.ChildName) %></td><td><%= Html.Encode(item.ProgramName) %></td><td><%= String.Format("{0:N2}", item.Total) %></td></tr>
        <% Next %>
    </table>
    <p>Total <%= String.Format("{0:N2}", ViewData("ListingTotal")) %></p>
</asp:Content>
