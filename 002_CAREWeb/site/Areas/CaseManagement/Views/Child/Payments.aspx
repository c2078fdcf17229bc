<%@ Page Title="Child Payments" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<table><tr><th>Program</th><th>Provider</th><th>Service</th><th>Voucher</th><th>Total</th></tr>
<% If ViewData("ChildPayments") IsNot Nothing Then %><% For Each p In ViewData("ChildPayments") %>
<tr><td><%= Html.Encode(p.ProgramName) %></td><td><%= Html.Encode(p.ProviderName) %></td><td><%= p.ServiceMonth %>/<%= p.ServiceYear %></td><td><%= p.VoucherMonth %>/<%= p.VoucherYear %></td><td><%= p.Total %></td></tr>
<% Next %><% End If %></table>
</asp:Content>
