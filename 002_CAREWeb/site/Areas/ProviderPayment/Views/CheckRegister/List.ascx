<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.CheckRegisterItem))" %>
<table>
    <tr><th>Bank</th><th>Check number</th><th>Payee</th><th>Check date</th><th>Printed</th><th>Void</th><th>Reconciled</th><th>Total</th><th></th></tr>
    <% For Each item In Model %>
    <tr class="check-row">
        <td><%= Html.Encode(item.BankAccountCode) %></td><td><%= item.CheckNumber %></td><td><%= Html.Encode(item.PayeeName) %></td>
        <td><%= item.CheckDate.ToShortDateString() %></td><td><%= item.CheckPrintedDate.ToShortDateString() %></td>
        <td><%= Html.Encode(item.Void) %></td><td><%= Html.Encode(item.Reconciled) %></td><td><%= String.Format("{0:N2}", item.Total) %></td>
        <td>
            <%= Html.ActionLink("Detail", "Detail", New With {.CheckID = item.CheckID, .dataSource = ViewData("DataSource"), .BankCode = item.BankAccountCode, .CheckNumber = item.CheckNumber, .PayeeName = item.PayeeName, .CheckDate = item.CheckDate.ToShortDateString(), .PrintDate = item.CheckPrintedDate.ToShortDateString()}) %>
            <form data-call method="post" action="<%= Url.Action("Void") %>"><input type="hidden" name="CheckID" value="<%= item.CheckID %>" /><input type="hidden" name="dataSource" value="<%= ViewData("DataSource") %>" /><input type="submit" value="Void" /></form>
            <form data-call method="post" action="<%= Url.Action("Reconcile") %>"><input type="hidden" name="CheckID" value="<%= item.CheckID %>" /><input type="hidden" name="dataSource" value="<%= ViewData("DataSource") %>" />
                <input type="hidden" name="IsReconcile" value="<%= (item.Reconciled <> "Yes").ToString() %>" /><input type="submit" value="<%= If(item.Reconciled = "Yes", "Unreconcile", "Reconcile") %>" /></form>
            <form data-call method="post" action="<%= Url.Action("DeleteDetail", New With {.id = item.CheckID}) %>"><input type="submit" value="Delete" /></form>
        </td>
    </tr>
    <% Next %>
</table>
<p>Reconciled <span id="ReconciledTotal"><%= String.Format("{0:N2}", ViewData("ReconciledTotal")) %></span>,
   not reconciled <span id="NonReconciledTotal"><%= String.Format("{0:N2}", ViewData("Non-ReconciledTotal")) %></span>,
   total <span id="GrandTotal"><%= String.Format("{0:N2}", ViewData("GrandTotal")) %></span></p>
