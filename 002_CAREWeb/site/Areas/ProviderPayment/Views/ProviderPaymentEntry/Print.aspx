<%@ Page Title="Pre-voucher report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Pre-voucher report</h2>
    <form method="post" action="<%= Url.Action("DisplayReport_ProviderPaymentEntry", "PreVoucherReport", New With {.Area = "Reports"}) %>">
        <label>Start date <input type="text" name="StartDate" value="<%= Html.AttributeEncode(ViewData("StartDate")) %>" /></label>
        <label>Stop date <input type="text" name="StopDate" value="<%= Html.AttributeEncode(ViewData("StopDate")) %>" /></label>
        <input type="submit" value="Print" />
    </form>
</asp:Content>
