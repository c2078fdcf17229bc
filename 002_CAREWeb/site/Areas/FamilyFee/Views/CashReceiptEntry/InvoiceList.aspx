<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.CashReceiptEntry_InvoiceList))" %>
<p><%= Html.Encode(ViewData("Description")) %>: due <span id="due"><%= ViewData("AppliedDue") %></span>, applied <span id="applied"><%= ViewData("AppliedAmount") %></span></p>
<table>
    <tr><th>Invoice</th><th>Date</th><th>Program</th><th>Provider</th><th>Description</th><th>Balance</th><th>Other receipts</th><th>Applied</th></tr>
<% For Each i In Model %>
    <tr class="invoice"><td><%= i.InvoiceID %></td><td><%= i.InvoiceDate.ToString("MM/dd/yyyy") %></td><td><%= Html.Encode(i.ProgramName) %></td><td><%= Html.Encode(i.ProviderName) %></td>
        <td><%= Html.Encode(i.Description) %></td><td><%= If(i.BeginningBalance, 0D).ToString("0.00") %></td>
        <td><%= If(i.UnpostedTransactionAmount, 0D).ToString("0.00") %></td><td class="applied"><%= If(i.AppliedAmount, 0D).ToString("0.00") %></td>
        <td><form data-call method="get" action="<%= Url.Action("ShowInvoiceDetail", New With {.familyID = Request("familyID"), .invoiceID = i.InvoiceID}) %>"><input type="submit" value="Detail" /></form>
            <%-- The receipt's amount applied to the invoice (SaveInvoice) or to its line of a program and provider (SaveDetail). --%>
            <form data-call method="post" action="<%= Url.Action("SaveInvoice") %>">
                <% For Each k In {"familyID", "transactionDate", "transactionTypeID", "paymentMethodID", "referenceNumber", "transactionAmount"} %><input type="hidden" name="<%= k %>" value="<%= Html.AttributeEncode(Request(k)) %>" /><% Next %>
                <input type="hidden" name="invoiceID" value="<%= i.InvoiceID %>" /><input type="hidden" name="programID" value="<%= i.ProgramID %>" /><input type="hidden" name="providerID" value="<%= i.ProviderID %>" /><input type="hidden" name="description" value="<%= Html.AttributeEncode(i.Description) %>" />
                <input name="amountApplied" /> <input type="submit" value="Apply to the invoice" /> <button type="submit" data-call formaction="<%= Url.Action("SaveDetail") %>">Apply to the line</button>
            </form>
            <%-- The receipt's line of the invoice saved as it is given (UpdateInvoice: a new line, a changed one, or with nothing applied removed). --%>
            <form data-call method="post" action="<%= Url.Action("UpdateInvoice") %>">
                <input type="hidden" name="CashReceiptID" value="<%= i.CashReceiptID %>" /><input type="hidden" name="InvoiceID" value="<%= i.InvoiceID %>" /><input type="hidden" name="InvoiceDate" value="<%= i.InvoiceDate.ToString("MM/dd/yyyy") %>" />
                <% For Each k In {"FamilyID", "TransactionTypeID", "TransactionDate", "PaymentMethodID"} %><input type="hidden" name="<%= k %>" value="<%= Html.AttributeEncode(Request(k)) %>" /><% Next %>
                <input type="hidden" name="ReferenceNo" value="<%= Html.AttributeEncode(Request("referenceNumber")) %>" /><input type="hidden" name="PaymentAmount" value="<%= Html.AttributeEncode(Request("transactionAmount")) %>" />
                <input type="hidden" name="ProgramID" value="<%= i.ProgramID %>" /><input type="hidden" name="ProviderID" value="<%= i.ProviderID %>" /><input type="hidden" name="Description" value="<%= Html.AttributeEncode(i.Description) %>" />
                <input name="AppliedAmount" value="<%= If(i.AppliedAmount, 0D).ToString("0.00") %>" /> <input type="submit" value="Save the line" />
            </form></td></tr>
<% Next %>
</table>
