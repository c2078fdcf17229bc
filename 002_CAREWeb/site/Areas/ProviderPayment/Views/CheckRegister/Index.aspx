<%@ Page Title="Check Register" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Check Register</h2>
    <form method="get" action="<%= Url.Action("Index") %>">
        <label>Check number from <input type="text" name="checkNumberFrom" /></label>
        <label>to <input type="text" name="checkNumberTo" /></label>
        <label>Provider <input type="text" name="providerID" /></label>
        <label>Bank account <input type="text" name="bankAccountID" value="0" data-required="data-required" /></label>
        <label>Check date from <input type="text" name="checkDateFrom" value="<%= CDate(ViewData("StartDate")).ToShortDateString() %>" /></label>
        <label>to <input type="text" name="checkDateTo" value="<%= CDate(ViewData("StopDate")).ToShortDateString() %>" /></label>
        <label>Printed from <input type="text" name="datePrintedFrom" /></label>
        <label>to <input type="text" name="datePrintedTo" /></label>
        <label>Void <select name="void"><option value="0">All</option><option value="1">Void</option><option value="2">Not void</option></select></label>
        <label>Reconciled <select name="cleared"><option value="0">All</option><option value="1">Reconciled</option><option value="2">Not reconciled</option></select></label>
        <label>Data <select name="dataSource"><option value="1">Current</option><option value="2">Archive</option></select></label>
        <input type="submit" value="Show" />
    </form>
    <p><%= Html.ActionLink("Print checks", "PrintCheck") %> | <%= Html.ActionLink("Delete checks", "DeleteDateCriteria") %> |
       <%= Html.ActionLink("Funding source transfer", "FundingSourceTransfer") %> | <%= Html.ActionLink("Print register", "ShowCriteriaForm") %> |
       <%= Html.ActionLink("Export", "ShowExportForm") %></p>
    <%-- The direct deposit export opens where the system option enables it. --%>
    <form method="get" action="<%= Url.Action("ShowDirectDepositExportForm") %>" data-checks='[{"url":"<%= Url.Action("CheckDirectDepositExportEnabled") %>","get":true,"flag":"enabled","ok":true,"message":"The direct deposit export is not enabled."}]'><input type="submit" value="Direct deposit export" /></form>
    <form data-call method="get" action="<%= Url.Action("GetDirectDepositExportFormat") %>"><input type="submit" value="Direct deposit format" /></form>
    <form data-call method="get" action="<%= Url.Action("PrintAction") %>"><input type="submit" value="Print format" /></form>
    <form data-call method="post" action="<%= Url.Action("PostGarnishment") %>"><input type="submit" value="Post garnishments" /></form>
    <%-- The checks the criteria find, listed on this page (its Void and Reconcile are called from it). --%>
    <% If Request.QueryString("bankAccountID") IsNot Nothing Then Html.RenderAction("ShowList") %>
</asp:Content>
