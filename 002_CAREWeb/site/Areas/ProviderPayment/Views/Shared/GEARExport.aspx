<%@ Page Title="GEARS export" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>GEARS export</h2>
    <form method="post" action="<%= Url.Action("GEARExport", "ProviderPaymentHistory") %>">
        <label>Division <input type="text" name="DivisionID" value="0" /></label>
        <label>Batch from <input type="text" name="BatchIDFrom" /></label> <label>to <input type="text" name="BatchIDTo" /></label>
        <label>Voucher date from <input type="text" name="VoucherDateFrom" /></label> <label>to <input type="text" name="VoucherDateTo" /></label>
        <input type="submit" value="Export" />
    </form>
</asp:Content>
