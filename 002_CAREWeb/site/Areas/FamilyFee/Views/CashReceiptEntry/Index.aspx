<%@ Page Title="Cash Receipt Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Cash Receipt Entry</h2>
    <p>Accounting closing date: <%= Html.Encode(ViewData("AccountClosingDate"))%></p>
    <form id="receipt" method="get">
        <input type="hidden" name="UserID" value="<%= ViewData("UserID") %>" />
        <label>Family ID <input name="familyID" /></label> <label>Reference number <input name="referenceNumber" /></label>
        <label>Date <input name="transactionDate" id="TransactionDate_Criteria" value="<%= CDate(ViewData("TransactionDate")).ToString("MM/dd/yyyy") %>" /></label>
        <label>Type <select name="transactionTypeID"><% For Each t In CType(ViewData("TransactionTypes"), IEnumerable(Of CAREData.TransactionType)) %><option value="<%= t.ID %>"><%= Html.Encode(t.Name) %></option><% Next %></select></label>
        <label>Payment method <select name="paymentMethodID"><% For Each m In CType(ViewData("PaymentMethods"), IEnumerable(Of CAREData.PaymentMethod)) %><option value="<%= m.ID %>"<%= If(CStr(m.ID) = CStr(ViewData("PaymentMethodDefaultVal")), " selected=""selected""", "") %>><%= Html.Encode(m.Name) %></option><% Next %></select></label>
        <label>Amount <input name="transactionAmount" /></label>
        <input type="hidden" name="zeroBalance" value="false" /><input type="hidden" name="applyAmount" value="true" />
        <label>Division ID <input name="DivisionID" /></label>
    </form>
    <p><button form="receipt" data-call formaction="<%= Url.Action("ShowDetail") %>">Invoices</button> <button form="receipt" data-call formmethod="post" formaction="<%= Url.Action("AutoApply") %>">Auto apply</button>
       <button form="receipt" data-call formmethod="post" formaction="<%= Url.Action("Post") %>">Post</button> <a href="<%= Url.Action("Print", New With {.UserID = ViewData("UserID")}) %>">Print receipts</a></p>
    <%-- Invoices shows the family's open invoices for the receipt; Auto apply spreads its amount over them; Post posts. --%>
</asp:Content>
