<%@ Page Title="Family Fee History" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee History</h2>
    <% Html.RenderPartial("_AccountClosingDate") %>
    <form method="get" action="<%= Url.Action("ShowSummary") %>">
        <label>Division ID <input name="divisionID" value="0" /></label> <label>Family ID <input name="familyID" value="<%= ViewData("FamilyID") %>" /></label> <span data-fill="<%= Url.Action("PopulateFamilyName") %>" data-get data-on="familyID"></span>
        <label>Invoice ID <input name="invoiceID" value="<%= ViewData("InvoiceID") %>" /></label> <%= Html.ActionLink("Invoice numbers", "InvoiceNumberList", New With {.dataSource = 1})%>
        <label>Month <input name="month" /></label> <label>Year <input name="year" /></label>
        <label>Transaction type ID <input name="TransactionTypeID" /></label> <label>Program ID <input name="programID" /></label>
        <label>Specialist ID <input name="specialistID" /></label> <label>Provider ID <input name="providerID" /></label>
        <label>Reference number <input name="ReferenceNum" /></label>
        <label>Source <select name="dataSource"><option value="1">Current</option><option value="2">Archive</option></select></label>
        <label>Balance <select name="balanceType"><option value="0">All</option><option value="1">With a balance</option><option value="2">Paid</option></select></label>
        <label>Families <select name="familyTerminationStatus"><option value="2">All</option><option value="0">Active</option><option value="1">Terminated</option></select></label>
        <label>Void <select name="void"><option value="2">Both</option><option value="0">Not void</option><option value="1">Void</option></select></label>
        <input type="hidden" name="agencyID" value="0" /><input type="hidden" name="limitToProgram" value="false" />
        <input type="submit" value="Search" />
    </form>
    <form data-call method="get" action="<%= Url.Action("PrintAction") %>"><input type="submit" value="Statement print format" /></form>
    <form method="get" action="<%= Url.Action("ShowCriteriaForm") %>"><label>Division ID <input name="DivisionID" value="1" /></label> <label>Month <input name="SelectedMonth" data-required="data-required" value="<%= Date.Today.Month %>" /></label> <label>Year <input name="SelectedYear" data-required="data-required" value="<%= Date.Today.Year %>" /></label> <input type="submit" value="Statement" /></form>
</asp:Content>
