<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of Global.CAREWeb.Helpers.PaginatedList(Of CAREData.ProviderPaymentQueueSummaryItem))" %>
<table>
    <tr><th>Queue ID</th><th><%= Html.Encode(ViewData("Field1Title")) %></th><th><%= Html.Encode(ViewData("Field2Title")) %></th><th><%= Html.Encode(ViewData("Field3Title")) %></th>
        <th><%= Html.Encode(ViewData("Field4Title")) %></th><th><%= Html.Encode(ViewData("Field5Title")) %></th><th><%= Html.Encode(ViewData("Field6Title")) %></th>
        <th><%= Html.Encode(ViewData("Field7Title")) %></th><th>Month</th><th>Total</th><th>On hold</th><th></th></tr>
    <% For Each item In Model %>
    <tr class="queue-row">
        <td><%= item.QueueID %></td><td><%= Html.Encode(item.Field1) %></td><td><%= Html.Encode(item.Field2) %></td><td><%= Html.Encode(item.Field3) %></td>
        <td><%= Html.Encode(item.Field4) %></td><td><%= Html.Encode(item.Field5) %></td><td><%= Html.Encode(item.Field6) %></td><td><%= Html.Encode(item.Field7) %></td>
        <td><%= Html.Encode(item.mmyy) %></td><td><%= String.Format("{0:N2}", item.Total) %></td><td><%= Html.Encode(item.OnHoldDisplay) %></td>
        <td>
            <form data-call method="post" action="<%= Url.Action("Hold") %>">
                <input type="hidden" name="providerID" value="<%= item.ProviderID %>" /><input type="hidden" name="childID" value="<%= item.ChildID %>" />
                <input type="hidden" name="programID" value="<%= item.ProgramID %>" /><input type="hidden" name="startDate" value="<%= item.StartDate %>" />
                <input type="hidden" name="stopDate" value="<%= item.StopDate %>" /><input type="hidden" name="userID" value="<%= item.UserID %>" />
                <input type="submit" value="Hold / release" />
                <button type="submit" data-call formaction="<%= Url.Action("DeleteDetail", New With {.ID = item.QueueID}) %>">Delete the line</button>
            </form>
            <form data-call method="post" action="<%= Url.Action("DeleteBulk") %>"><input type="hidden" name="Items" value="<%= item.strQueueID %>" /><input type="submit" value="Delete" /></form>
        </td>
    </tr>
    <% Next %>
</table>
<p>Total <span id="Total"><%= String.Format("{0:N2}", ViewData("Total")) %></span>, on hold <span id="TotalOnHold"><%= String.Format("{0:N2}", ViewData("TotalOnHold")) %></span>,
   to post <span id="TotalBalance"><%= String.Format("{0:N2}", ViewData("TotalBalance")) %></span>; page <%= Model.PageIndex %> of <%= Model.TotalPages %>.</p>
<% If Model.HasNextPage Then %>
<form data-call method="get" action="<%= Url.Action(Model.NavigationAction, Model.NavigationController) %>">
    <% Dim values = New RouteValueDictionary(Model.NavigationRouteValues) : values("Page") = Model.PageIndex + 1 ' the list's values hold Page (-1)
       For Each v In values %><input type="hidden" name="<%= v.Key %>" value="<%= Html.AttributeEncode(v.Value) %>" /><% Next %>
    <input type="submit" value="Next page" /></form>
<% End If %>
