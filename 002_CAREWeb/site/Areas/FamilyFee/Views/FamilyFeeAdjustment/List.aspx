<%@ Page Title="Adjustment lines" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.FamilyFeeAdjustmentDetailItem))" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Adjustment lines</h2>
    <table>
        <tr><th>Family</th><th>Child</th><th>Invoice</th><th>Start</th><th>Stop</th><th>Billed</th><th>Rate</th><th>Units</th><th>Now</th><th>Rate</th><th>Units</th><th>Adjustment</th></tr>
    <% For Each a In Model %>
        <tr><td><%= Html.Encode(a.FamilyName) %></td><td><%= Html.Encode(a.ChildName) %></td><td><%= a.InvoiceID %></td>
            <td><%= a.StartDate.ToString("MM/dd/yyyy") %></td><td><%= a.StopDate.ToString("MM/dd/yyyy") %></td>
            <td><%= If(a.Total, 0D).ToString("0.00") %></td><td><%= If(a.Rate, 0D).ToString("0.00") %></td><td><%= If(a.Units, 0D).ToString("0.##") %></td>
            <td><%= If(a.RealTotal, 0D).ToString("0.00") %></td><td><%= If(a.RealRate, 0D).ToString("0.00") %></td><td><%= If(a.RealUnits, 0D).ToString("0.##") %></td>
            <td class="adjustment"><%= If(a.AdjustmentTotal, 0D).ToString("0.00") %></td></tr>
    <% Next %>
        <tr><td colspan="11">Grand total</td><td id="grandtotal"><%= CDec(If(ViewData("GrandTotal"), 0D)).ToString("0.00") %></td></tr>
    </table>
</asp:Content>
