<%@ Page Title="Direct deposit export" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Direct deposit export</h2>
    <form method="post" action="<%= Url.Action("DirectDepositExport", "ProviderPaymentHistory") %>" data-checks="<%= Html.AttributeEncode("[{""url"":""" & Url.Action("CheckDirectDepositExportEnabled", "ProviderPaymentHistory") & """,""get"":true,""flag"":""enabled"",""ok"":true,""message"":""Direct deposit export is not enabled.""}]") %>">
        <label>Division <input type="text" name="DivisionID" value="0" /></label>
        <label>Batch from <input type="text" name="BatchIDFrom" /></label> <label>to <input type="text" name="BatchIDTo" /></label>
        <label>Provider <input type="text" name="ProviderID" /></label>
        <label>Bank account <input type="text" name="CheckBankAccountID" /></label>
        <label>Starting number <input type="text" name="StartingCheckNumber" /></label>
        <label>Date <input type="text" name="CheckDate" /></label>
        <input type="submit" value="Export" />
    </form>
    <form data-call method="get" action="<%= Url.Action("GetDirectDepositExportFormat", "ProviderPaymentHistory") %>"><input type="submit" value="Export format" /></form>
</asp:Content>
