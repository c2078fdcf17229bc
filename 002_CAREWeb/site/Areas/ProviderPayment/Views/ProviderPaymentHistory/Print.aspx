<%@ Page Title="Voucher report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Voucher report</h2>
    <form method="post" action="<%= Url.Action("DisplayReport", "VoucherReport", New With {.Area = "Reports"}) %>">
        <label>Division <input type="text" name="DivisionID" value="0" /></label>
        <label>Batch from <input type="text" name="BatchIDFrom" /></label> <label>to <input type="text" name="BatchIDTo" /></label>
        <label>Voucher from <input type="text" name="VoucherIDFrom" /></label> <label>to <input type="text" name="VoucherIDTo" /></label>
        <input type="submit" value="Print" />
    </form>
</asp:Content>
