<%@ Page Title="Provider Payment Queue" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Payment Queue</h2>
    <% ' Lock while the queue is unlocked, Unlock while the user's own lock holds it, where the lock rights allow (another's lock: Clear Payment Queue Locks);
       ' in a table, which care.js reads again after either, so the page then offers the other.
       Dim lockRights = ViewData("PPQLockSecurity") %>
    <table><tr><td>
    <% If ViewData("QueueLocked") = 1 Then %>
    <p>The queue is locked by <%= Html.Encode(ViewData("WhoLocked")) %>.</p>
    <% If ViewData("QueueLockedAndNotCurrUser") = 0 AndAlso lockRights.CanEdit Then %><form data-call method="post" action="<%= Url.Action("DeletePPQLock") %>"><input type="submit" value="Unlock queue" /></form><% End If %>
    <% ElseIf lockRights.CanEdit Then %>
    <form data-call method="post" action="<%= Url.Action("AddPPQLock") %>"><input type="submit" value="Lock queue" /></form>
    <% End If %>
    </td></tr></table>
    <form data-call method="post" action="<%= Url.Action("ReleaseLockPayment") %>"><input type="submit" value="Release the payment lock" /></form>
    <form data-call method="get" action="<%= Url.Action("ApplyFilterOption") %>"><input type="submit" value="Filter option" /></form>
    <% Dim criteria = Sub(withVoucherDate As Boolean) %>
        <p>
            <label>Division <input type="text" name="divisionID" value="0" data-required="data-required" /></label>
            <label>Control number from <input type="text" name="controlNumberFrom" /></label>
            <label>to <input type="text" name="controlNumberTo" /></label>
            <label>Month <input type="text" name="month" /></label>
            <label>Year <input type="text" name="year" /></label>
            <label>Submitted from <input type="text" name="dateSubmittedFrom" value="<%= CDate(ViewData("StartDate")).ToShortDateString() %>" /></label>
            <label>to <input type="text" name="dateSubmittedTo" value="<%= Date.Today.ToShortDateString() %>" /></label>
            <label>Program <input type="text" name="programID" /></label>
            <label>Program group <input type="text" name="programGroupID" /></label>
            <label>Provider <input type="text" name="providerID_criteria" /></label>
            <label>Provider AP ID <input type="text" name="providerAPID" /></label>
            <label>Provider type <input type="text" name="providerTypeID" /></label>
            <label>Method of payment <select name="methodOfPayment"><option value="0">All</option><option value="1">Check</option><option value="2">Direct deposit</option></select></label>
            <label>Child <input type="text" name="childID" /></label>
            <label>Family <input type="text" name="familyID" /></label>
            <label>Specialist <select name="specialistID" data-fill="<%= Url.Action("Specailist") %>" data-get data-on="IncludeInactive" data-key="specialist"><option value=""></option></select></label>
            <label><input type="checkbox" name="IncludeInactive" value="true" /><input type="hidden" name="IncludeInactive" value="false" /> inactive specialists too</label>
            <label>Submitted by (user) <input type="text" name="userID" /></label>
            <label>Pay to <select name="payFamily"><option value="2">All</option><option value="0">Provider</option><option value="1">Family</option></select></label>
            <label>On hold <select name="onHold"><option value="2">All</option><option value="1">On hold</option><option value="0">Not on hold</option></select></label>
            <label>Fixed payments <select name="fixedPayments"><option value="2">All</option><option value="1">Only</option><option value="0">None</option></select></label>
            <label>Sort by <select name="sortBy"><option value="0">Queue</option><option value="1">Provider</option><option value="2">Child</option><option value="3">Service date</option><option value="4">Control number</option></select></label>
            <% If withVoucherDate Then %>
            <label>Voucher date <input type="text" name="voucherDate" value="<%= CDate(ViewData("VoucherDate")).ToShortDateString() %>"<%= If(ViewData("VoucherDateRights") Is Nothing OrElse ViewData("VoucherDateRights").Value.CanEdit, "", " readonly=""readonly""") %> /></label>
            <% End If %>
        </p>
    <% End Sub %>
    <h3>Review</h3>
    <form data-call method="get" action="<%= Url.Action("ShowDetail") %>">
        <% criteria(False) %>
        <input type="submit" value="Show" />
    </form>
    <% ' Payments are held or released only by a user who may edit the queue. %>
    <% If ViewData("ProviderPaymentQueueRights") Is Nothing OrElse ViewData("ProviderPaymentQueueRights").CanEdit Then %>
    <form data-call method="post" action="<%= Url.Action("HoldSelected") %>">
        <label>Queue IDs (comma-separated) <input type="text" name="SelectedItems" /></label>
        <label><input type="checkbox" name="hold" value="true" checked="checked" /><input type="hidden" name="hold" value="false" /> Hold (else release)</label>
        <input type="submit" value="Hold selected" />
    </form>
    <form data-call method="post" action="<%= Url.Action("HoldAll") %>">
        <% criteria(True) %>
        <label><input type="checkbox" name="hold" value="true" checked="checked" /><input type="hidden" name="hold" value="false" /> Hold (else release)</label>
        <input type="submit" value="Hold all filtered" />
    </form>
    <% End If %>
    <h3>Check for duplicates and post to vouchers</h3>
    <form data-call method="post" action="<%= Url.Action("CheckDuplicateAndLockPayment") %>">
        <% criteria(True) %>
        <input type="submit" value="Check duplicates" />
    </form>
    <form data-call method="post" action="<%= Url.Action("Post") %>"
          data-checks='[{"url":"<%= Url.Action("CheckPreVoucherErrorReport", "PreVoucherReport", New With {.Area = "Reports"}) %>","get":true,"flag":"error","message":"There are pre-voucher errors: print the pre-voucher error report."}]'>
        <% criteria(True) %>
        <input type="submit" value="Post" />
    </form>
    <p><%= Html.ActionLink("Print pre-voucher report", "ShowCriteriaForm") %> | <%= Html.ActionLink("Clear", "Clear") %></p>
    <form data-call method="post" action="<%= Url.Action("PrintAction") %>"><% criteria(True) %><input type="submit" value="Pre-voucher print format" /></form>
</asp:Content>
