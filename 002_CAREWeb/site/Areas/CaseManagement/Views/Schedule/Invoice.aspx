<%@ Page Title="Schedule Invoice" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<p>Invoices: <%= ViewData("Count") %></p>
<ul><% If ViewData("InvoiceList") IsNot Nothing Then %><% For Each i In ViewData("InvoiceList") %><li><%= Html.Encode(i.ToString()) %></li><% Next %><% End If %></ul>
</asp:Content>
