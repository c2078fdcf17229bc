<%@ Page Title="Voucher report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Voucher report</h2>
    <form method="post" action="<%= Url.Action("DisplayReport", "VoucherReport", New With {.Area = "Reports"}) %>">
        <label>Division <input type="text" name="DivisionID" value="0" /></label>
        <label>Batch from <input type="text" name="BatchIDFrom" /></label> <label>to <input type="text" name="BatchIDTo" /></label>
        <label>Voucher from <input type="text" name="VoucherIDFrom" /></label> <label>to <input type="text" name="VoucherIDTo" /></label>
        <label>Layout <select name="ReportFormat"><option value="1">Summary</option><option value="2" selected="selected">Detail summary</option><option value="3">Detail</option><option value="4">Control number</option><option value="5">Grand total</option></select></label>
        <label>Sort by <select name="SortBy"><option value="0,0">Provider ID</option><option value="1,1">Provider name</option><option value="2,2">Payee</option><option value="3,3">Control number</option></select></label>
        <input type="submit" value="Print" />
        <input type="submit" value="Print pre-export errors" formaction="<%= Url.Action("PrintVoucherErrorReport", "VoucherReport", New With {.Area = "Reports"}) %>" />
        <input type="submit" value="Print garnishments" formaction="<%= Url.Action("PrintGarnishmentReport", "VoucherReport", New With {.Area = "Reports"}) %>" />
    </form>
</asp:Content>
