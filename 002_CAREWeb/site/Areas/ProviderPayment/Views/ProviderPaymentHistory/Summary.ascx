<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of Global.CAREWeb.Helpers.PaginatedList(Of CAREData.ProviderPaymentHistorySummaryItem))" %>
<table>
    <tr><th>Batch</th><th>Voucher</th><th><%= Html.Encode(ViewData("Field1Title")) %></th><th><%= Html.Encode(ViewData("Field2Title")) %></th><th><%= Html.Encode(ViewData("Field3Title")) %></th>
        <th><%= Html.Encode(ViewData("Field4Title")) %></th><th><%= Html.Encode(ViewData("Field5Title")) %></th><th><%= Html.Encode(ViewData("Field6Title")) %></th>
        <th><%= Html.Encode(ViewData("Field7Title")) %></th><th>Month</th><th>Void</th><th>Exported</th><th>Total</th><th></th></tr>
    <% For Each item In Model %>
    <tr class="voucher-row">
        <td><%= item.BatchID %></td><td><%= item.VoucherID %></td><td><%= Html.Encode(item.Field1) %></td><td><%= Html.Encode(item.Field2) %></td><td><%= Html.Encode(item.Field3) %></td>
        <td><%= Html.Encode(item.Field4) %></td><td><%= Html.Encode(item.Field5) %></td><td><%= Html.Encode(item.Field6) %></td><td><%= Html.Encode(item.Field7) %></td>
        <td><%= Html.Encode(item.MonthYear) %></td><td><%= Html.Encode(item.Void) %></td><td><%= Html.Encode(item.Exported) %></td><td><%= String.Format("{0:N2}", item.Total) %></td>
        <td><form data-call method="post" action="<%= Url.Action("Void") %>">
            <input type="hidden" name="batchID" value="<%= item.BatchID %>" /><input type="hidden" name="voucherID" value="<%= item.VoucherID %>" />
            <input type="hidden" name="setVoid" value="<%= (item.Void <> "Yes").ToString() %>" /><input type="hidden" name="dataSource" value="<%= ViewData("DataSource") %>" />
            <input type="submit" value="<%= If(item.Void = "Yes", "Restore", "Void") %>" /></form></td>
    </tr>
    <% Next %>
</table>
<p>Debit <%= String.Format("{0:N2}", ViewData("Debit")) %>, credit <%= String.Format("{0:N2}", ViewData("Credit")) %>,
   total <span id="GrandTotal"><%= String.Format("{0:N2}", ViewData("GrandTotal")) %></span>; page <%= Model.PageIndex %> of <%= Model.TotalPages %>.</p>
<% If Model.HasNextPage Then %>
<form data-call method="get" action="<%= Url.Action(Model.NavigationAction, Model.NavigationController) %>">
    <% Dim values = New RouteValueDictionary(Model.NavigationRouteValues) : values("Page") = Model.PageIndex + 1 ' the list's values hold Page (-1)
       For Each v In values %><input type="hidden" name="<%= v.Key %>" value="<%= Html.AttributeEncode(v.Value) %>" /><% Next %>
    <input type="submit" value="Next page" /></form>
<% End If %>
