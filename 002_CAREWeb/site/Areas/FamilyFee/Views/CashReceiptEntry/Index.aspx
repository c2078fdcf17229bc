<%@ Page Title="Cash Receipt Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Cash Receipt Entry</h2>
    <% Html.RenderPartial("_AccountClosingDate") %>
    <form id="receipt" method="get">
        <input type="hidden" name="UserID" value="<%= ViewData("UserID") %>" />
        <%-- Names, the family's reference numbers, a receipt's values and what remains of it are filled as the fields change (data-fill). --%>
        <label>Family ID <input name="familyID" data-fill="<%= Url.Action("PopulateChildName") %>" data-key="familyID" data-on="childID" /></label> <span data-fill="<%= Url.Action("PopulateFamilyName") %>" data-get data-on="familyID"></span>
        <label>or child ID <input name="childID" /></label> <span data-fill="<%= Url.Action("PopulateChildName") %>" data-key="ChildName" data-on="childID"></span>
        <label>Reference number <input name="referenceNumber" list="referenceNumbers" /></label>
        <datalist id="referenceNumbers" data-fill="<%= Url.Action("RequeryReferenceNumber") %>" data-get data-key="referenceNumbers" data-on="familyID"></datalist>
        <span data-fill="<%= Url.Action("RequeryTransaction") %>" data-get data-on="familyID referenceNumber"></span>
        <label>Date <input name="transactionDate" id="TransactionDate_Criteria" value="<%= CDate(ViewData("TransactionDate")).ToString("MM/dd/yyyy") %>" /></label>
        <label>Type <select name="transactionTypeID"><% For Each t In CType(ViewData("TransactionTypes"), IEnumerable(Of CAREData.TransactionType)) %><option value="<%= t.ID %>"><%= Html.Encode(t.Name) %></option><% Next %></select></label>
        <span data-fill="<%= Url.Action("GetTransactionTypeCode") %>" data-get data-with='{"transtypeID":"transactionTypeID"}' data-on="transactionTypeID"></span>
        <label>Payment method <select name="paymentMethodID"><% For Each m In CType(ViewData("PaymentMethods"), IEnumerable(Of CAREData.PaymentMethod)) %><option value="<%= m.ID %>"<%= If(CStr(m.ID) = CStr(ViewData("PaymentMethodDefaultVal")), " selected=""selected""", "") %>><%= Html.Encode(m.Name) %></option><% Next %></select></label>
        <label>Amount <input name="transactionAmount" /></label> <span data-fill="<%= Url.Action("TransactionAmountRemaining") %>" data-get data-on="familyID referenceNumber transactionAmount"></span>
        <input type="hidden" name="zeroBalance" value="false" /><input type="hidden" name="applyAmount" value="true" />
        <label>Division ID <input name="DivisionID" /></label>
        <label>Program filter <input name="ProgramFilter" /></label> <input type="hidden" name="DisplayIDs" value="1" />
    </form>
    <p><button form="receipt" data-call formaction="<%= Url.Action("ShowDetail") %>">Invoices</button> <button form="receipt" data-call formmethod="post" formaction="<%= Url.Action("AutoApply") %>"
            data-checks='[{"url":"<%= Url.Action("CheckReferenceNumber") %>","get":true,"flag":"exists","message":"The reference number is already used for this family."},{"url":"<%= Url.Action("ValidateDivision") %>","get":true,"message":"You do not have rights to the family&#39;s division."}]'>Auto apply</button>
       <button form="receipt" data-call formmethod="post" formaction="<%= Url.Action("Post") %>">Post</button> <% If CInt(If(ViewData("HasDeleteRights"), 1)) <> 0 Then %><button form="receipt" formmethod="post" formaction="<%= Url.Action("DeleteReferenceNumber") %>">Delete receipt</button><% Else %><span class="notice"><%= Html.Encode(ViewData("ErrorMessage_Delete")) %></span><% End If %>
       <button form="receipt" data-call formaction="<%= Url.Action("QuickPickProvider") %>">Providers</button> <button form="receipt" data-call formaction="<%= Url.Action("QuickPickProviderListing") %>">Provider count</button>
       <button form="receipt" data-call formaction="<%= Url.Action("QuickPickProgram") %>">Programs</button> <button form="receipt" formaction="<%= Url.Action("AddInvoice") %>">New invoice</button>
       <button form="receipt" data-call formaction="<%= Url.Action("ClearExistingTransaction") %>">Clear the receipt's entries</button></p>
    <%-- Receipts left unposted, by the current user or all users; the users who post receipts; their receipts printed. --%>
    <form method="get" action="<%= Url.Action("Print") %>">
        <label>All users <select name="AllUsers"><option value="0">No</option><option value="1"<%= If(CStr(ViewData("DefaultUserIDCustomProp")) = "1", " selected=""selected""", "") %>>Yes</option></select></label>
        <label>User <select name="UserID" data-fill="<%= Url.Action("RequeryUsers") %>" data-get data-key="user" data-on="AllUsers"><option value="<%= ViewData("UserID") %>">current</option></select></label>
        <button data-call formaction="<%= Url.Action("IncompleteTransactions") %>">Incomplete transactions</button> <input type="submit" value="Print receipts" />
    </form>
    <%-- Invoices shows the family's open invoices for the receipt; Auto apply spreads its amount over them; Post posts. --%>
</asp:Content>
