<%@ Page Title="Schedule Invoice" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<p>Invoices: <%= ViewData("Count") %></p>
<table>
<tr><th>Type</th><th>Issued</th><th>Month</th><th>Year</th></tr>
<% If ViewData("InvoiceList") IsNot Nothing Then %><% For Each i As CAREData.ScheduleInvoiceItem In ViewData("InvoiceList") %>
<tr><td><%= Html.Encode(i.Type) %></td><td><%= Html.Encode(i.Invoice_Issue_Date) %></td><td><%= Html.Encode(i.Report_Month) %></td><td><%= i.Report_Year %></td></tr>
<% Next %><% End If %>
</table>
</asp:Content>
