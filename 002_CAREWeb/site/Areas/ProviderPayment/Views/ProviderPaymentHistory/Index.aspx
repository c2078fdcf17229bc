<%@ Page Title="Provider Payment History" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Payment History</h2>
    <% ' required: the fields that the form's action takes as Integers, refused empty.
       Dim criteria = Sub(required As String) %>
        <p>
            <label>Division <input type="text" name="DivisionID" value="0"<%= If(required.Contains("DivisionID"), " data-required=""data-required""", "") %> /></label>
            <label>Batch from <input type="text" name="BatchIDFrom" /></label> <label>to <input type="text" name="BatchIDTo" /></label>
            <label>Voucher from <input type="text" name="VoucherIDFrom" /></label> <label>to <input type="text" name="VoucherIDTo" /></label>
            <label>Control number from <input type="text" name="ControlNumberFrom" /></label> <label>to <input type="text" name="ControlNumberTo" /></label>
            <label>Service from <input type="text" name="ServiceDateFrom" /></label> <label>to <input type="text" name="ServiceDateTo" /></label>
            <label>Voucher date from <input type="text" name="VoucherDateFrom" value="<%= CDate(ViewData("StartDate")).ToShortDateString() %>" /></label>
            <label>to <input type="text" name="VoucherDateTo" value="<%= Date.Today.ToShortDateString() %>" /></label>
            <label>Family <input type="text" name="FamilyID" /></label> <label>Child <input type="text" name="ChildID" /></label>
            <label>Program <input type="text" name="ProgramID" value="0"<%= If(required.Contains("ProgramID"), " data-required=""data-required""", "") %> /></label> <label>Schedule <input type="text" name="ScheduleID" /></label>
            <label>Provider <input type="text" name="ProviderID" /></label> <label>Provider AP ID <input type="text" name="ProviderAPID" /></label>
            <label>Category <select name="ProviderCategory"><option value="0">All</option><option value="1">Providers</option><option value="2">Vendors</option></select></label>
            <label>Method of payment <select name="MethodOfPayment"><option value="0">All</option><option value="1">Check</option><option value="2">Direct deposit</option></select></label>
            <label>Specialist <select name="SpecialistID" data-fill="<%= Url.Action("Specailist") %>" data-get data-on="IncludeInactive" data-key="specialist"><option value=""></option></select></label>
            <label><input type="checkbox" name="IncludeInactive" value="true" /><input type="hidden" name="IncludeInactive" value="false" /> inactive specialists too</label> <label>User <input type="text" name="UserID" /></label>
            <label>Void <select name="Void"><option value="0">All</option><option value="1">Void</option><option value="2">Not void</option></select></label>
            <label>Exported <select name="Exported"><option value="0">All</option><option value="1">Exported</option><option value="2">Not exported</option></select></label>
            <label>Direct deposit exported <select name="ExportedForDirectDeposit"><option value="0">All</option><option value="1">Yes</option><option value="2">No</option></select></label>
            <label>Payee <select name="Payee"><option value="2">All</option><option value="0">Provider</option><option value="1">Family</option></select></label>
            <label>Fixed payments <select name="FixedPayments"><option value="2">All</option><option value="1">Only</option><option value="0">None</option></select></label>
            <label>Bank account <input type="text" name="BankAccountID" /></label>
            <label>Check number from <input type="text" name="CheckNumberFrom" /></label> <label>to <input type="text" name="CheckNumberTo" /></label>
            <label>Printed checks <select name="DisplayPreviouslyPrintedChecks"><option value="0">All</option><option value="1">Printed</option><option value="2">Not printed</option></select></label>
            <label>Warrant number <input type="text" name="WarrantNumber" /></label>
            <label>Data <select name="DataSource"><option value="1">Current</option><option value="2">Archive</option></select></label>
            <label>Sort by <select name="SortBy"><option value="0">Voucher</option><option value="1">Payee</option><option value="2">Child</option><option value="4">Control number</option></select></label>
        </p>
    <% End Sub %>
    <form data-call method="get" action="<%= Url.Action("ShowSummary") %>"><% criteria("DivisionID") %><input type="submit" value="Search" /></form>
    <h3>Batch and voucher numbers</h3>
    <form data-call method="get" action="<%= Url.Action("DisplayVoucherNumberList") %>">
        <label>Data <select name="dataSource"><option value="1">Current</option><option value="2">Archive</option></select></label>
        <label>Batches <select name="batchIDFrom" data-fill="<%= Url.Action("BatchNumberList") %>" data-get data-on="dataSource" data-key="batchList"><option value=""></option></select></label>
        <label>to <input type="text" name="batchIDTo" /></label>
        <label>Vouchers <select data-fill="<%= Url.Action("VoucherNumberList") %>" data-get data-on="batchIDFrom batchIDTo" data-key="voucherList"></select></label>
        <input type="submit" value="Voucher numbers" />
    </form>
    <h3>Export</h3>
    <% ' Exporting, transferring and posting garnishments are for the divisions the user may edit. 
       Dim division = "{""url"":""" & Url.Action("ValidateDivision") & """}" %>
    <form method="get" action="<%= Url.Action("ShowExportForm") %>" data-checks="<%= Html.AttributeEncode("[" & division & ",{""url"":""" & Url.Action("CheckVoucherErrorReport", "VoucherReport", New With {.Area = "Reports"}) & """,""flag"":""error"",""message"":""There are pre-export errors: print the voucher error report.""}]") %>"><% criteria("DivisionID ProgramID") %><input type="submit" value="Export" /></form>
    <h3>Garnishments</h3>
    <form data-call method="post" action="<%= Url.Action("PostGarnishment") %>" data-checks="<%= Html.AttributeEncode("[" & division & ",{""url"":""" & Url.Action("CheckDuplicateGarnishment") & """,""flag"":""duplicate"",""message"":""Garnishments were already posted for these payments.""}]") %>"><% criteria("") %><input type="submit" value="Post garnishments" /></form>
    <% If ViewData("VoucherFundingSourceTransferOption") Then %>
    <h3>Funding source transfer</h3>
    <form method="post" action="<%= Url.Action("FundingSourceTransfer") %>" data-checks="<%= Html.AttributeEncode("[" & division & "]") %>"><% criteria("DivisionID") %><input type="submit" value="List payments to transfer" /></form>
    <% End If %>
    <p><% If ViewData("CheckWritingOption") AndAlso (ViewData("CheckWritingRights") Is Nothing OrElse ViewData("CheckWritingRights").CanView) Then %><%= Html.ActionLink("Print checks", "PrintCheck") %> | <% End If %>
       <%= Html.ActionLink("Print vouchers", "ShowCriteriaForm") %> | <%= Html.ActionLink("Direct deposit export", "ShowDirectDepositExportForm") %> | <%= Html.ActionLink("Clear", "Clear") %>
       <% If ViewData("GEARSExportOption") Then %> | <%= Html.ActionLink("GEARS export", "ShowExportGEARForm") %><% End If %></p>
    <form data-call method="get" action="<%= Url.Action("PrintAction") %>"><input type="submit" value="Voucher print form" /></form>
    <form data-call method="post" action="<%= Url.Action("ReleaseLockPayment") %>"><input type="submit" value="Release the payment history lock" /></form>
</asp:Content>
