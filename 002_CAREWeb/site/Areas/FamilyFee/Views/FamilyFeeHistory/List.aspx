<%@ Page Title="Fee history" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Fee history</h2>
    <% If Request("familyID") <> "" Then %><p><%= Html.ActionLink("Add a line", "Add", New With {.familyID = Request("familyID")})%></p><% End If %>
    <% Dim summary = TryCast(Model, IEnumerable(Of CAREData.FamilyFeeHistorySummaryItem))
       If summary Is Nothing Then
           Html.RenderPartial("ListContent", Model)
       Else %>
    <p>Charges <span id="charges"><%= ViewData("TotalCharges") %></span>, payments <span id="payments"><%= ViewData("TotalPayment") %></span>, balance <span id="balance"><%= ViewData("TotalBalance") %></span></p>
    <table>
        <tr><th>Invoice</th><th>Date</th><th>Family</th><th>Division</th><th>Type</th><th>Reference</th><th>Charges</th><th>Payments</th><th>Invoice balance</th><th>Void</th><th></th></tr>
    <% For Each s In summary
           Dim key = New With {.invoiceID = s.InvoiceID, .invoiceDate = s.InvoiceDateChar, .transactionTypeID = s.TransactionTypeID, .void = (s.Void = "Yes"), .dataSource = ViewData("DataSource")} %>
        <tr class="summary"><td><%= s.InvoiceID %></td><td><%= s.InvoiceDateChar %></td><td><%= s.FamilyID %></td><td><%= Html.Encode(s.Division) %></td>
            <td><%= Html.Encode(s.TransactionType) %></td><td><%= Html.Encode(s.ReferenceNo) %></td><td><%= s.Credits.ToString("0.00") %></td>
            <td><%= s.Debits.ToString("0.00") %></td><td><%= CDec(If(s.Balance, 0D)).ToString("0.00") %></td><td><%= s.Void %></td>
            <td><%= Html.ActionLink("Detail", "Detail", key)%>
                <form data-call method="post" action="<%= Url.Action("VoidTransaction") %>"><% For Each p In New RouteValueDictionary(key) %><input type="hidden" name="<%= p.Key %>" value="<%= If(p.Key = "void", (s.Void <> "Yes").ToString(), p.Value) %>" /><% Next %><input type="submit" value="<%= If(s.Void = "Yes", "Restore", "Void") %>" /></form></td></tr>
    <% Next %>
    </table>
    <% Dim paged = TryCast(Model, Global.CAREWeb.Helpers.PaginatedList(Of CAREData.FamilyFeeHistorySummaryItem))
   If paged IsNot Nothing AndAlso paged.HasNextPage Then
       Dim values = New RouteValueDictionary(paged.NavigationRouteValues) : values("Page") = paged.PageIndex + 1 %>
<p><%= Html.ActionLink("Next page", paged.NavigationAction, paged.NavigationController, values, Nothing) %></p>
<% End If %>
    <% End If %>
</asp:Content>
