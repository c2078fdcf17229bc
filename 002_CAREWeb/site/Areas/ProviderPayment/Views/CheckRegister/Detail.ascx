<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.CheckRegisterDetailListItem))" %>
<p>Check <%= ViewData("CheckNumber") %> (<%= Html.Encode(ViewData("BankCode")) %>) to <%= Html.Encode(ViewData("PayeeName")) %>,
   dated <%= Html.Encode(ViewData("CheckDate")) %>, printed <%= Html.Encode(ViewData("PrintDate")) %>: <span id="CheckTotal"><%= String.Format("{0:N2}", ViewData("CheckTotal")) %></span></p>
<table>
    <tr><th>Batch</th><th>Voucher</th><th>Division</th><th>Provider</th><th>Family</th><th>Child</th><th>Month</th><th>Void</th><th>Total</th></tr>
    <% For Each item In Model %>
    <tr class="voucher-row"><td><%= item.BatchID %></td><td><%= item.VoucherID %></td><td><%= Html.Encode(item.Division) %></td><td><%= item.ProviderID %></td>
        <td><%= item.FamilyID %></td><td><%= item.ChildID %></td><td><%= Html.Encode(item.PaymentMonth) %></td><td><%= Html.Encode(item.VoucherVoid) %></td>
        <td><%= String.Format("{0:N2}", item.Total) %></td></tr>
    <% Next %>
</table>
