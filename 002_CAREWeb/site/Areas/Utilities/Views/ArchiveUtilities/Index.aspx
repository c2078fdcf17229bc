<%@ Page Title="Archive" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Archive</h2>
    <h3>Family fees</h3>
    <form data-call method="post" action="<%= Url.Action("ArchiveFamilyFee") %>">
        <label for="DivisionID">Division ID</label> <%= Html.TextBox("DivisionID") %>
        <label for="ArchievedDate">Archive invoices dated up to</label> <input type="text" id="ArchievedDate" name="InvoiceDate" data-required="data-required" />
        <input type="submit" value="Archive family fees" />
    </form>
    <h3>Voucher history</h3>
    <form data-call method="post" action="<%= Url.Action("ArchiveVouchers") %>">
        <label for="VoucherDivisionID">Division ID</label> <input type="text" id="VoucherDivisionID" name="DivisionID" />
        <label for="VoucherArchievedDate">Archive vouchers ending up to</label> <%= Html.TextBox("VoucherArchievedDate", Nothing, New Dictionary(Of String, Object) From {{"data-required", "data-required"}}) %>
        <label for="Exported">Exported only</label> <select id="Exported" name="Exported"><option value="1">Yes</option><option value="0">No</option></select>
        <input type="submit" value="Archive vouchers" />
    </form>
</asp:Content>
