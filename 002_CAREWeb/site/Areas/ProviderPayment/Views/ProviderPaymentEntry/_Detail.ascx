<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<% If ViewData("DateErrorMsg") IsNot Nothing AndAlso ViewData("DateErrorMsg") <> "" Then %><p class="notice"><%= ViewData("DateErrorMsg") %></p><% End If %>
<% If ViewData("AlertMsg") IsNot Nothing AndAlso ViewData("AlertMsg") <> "" Then %><p class="notice"><%= Html.Encode(ViewData("AlertMsg")) %></p><% End If %>
<% If CInt(If(ViewData("DisableSchedPvAlert"), 0)) = 0 AndAlso ViewData("SchedAlertMsg") <> "" Then %><p class="notice"><%= Html.Encode(ViewData("SchedAlertMsg")) %></p><% End If %>
<% If CInt(If(ViewData("HasRMRAlertMsg"), 0)) > 0 Then %><p class="notice">RMR alerts for this child and provider: <%= ViewData("HasRMRAlertMsg") %></p><% End If %>
<table>
    <tr><th>Program</th><th>Schedule</th><th>Start</th><th>Stop</th><th>Payment type</th><th>Rate type</th><th>Care time</th><th>Rate</th><th>Units</th><th>Total</th><th>RMR capped</th><th>Notes</th></tr>
    <% For Each item In CType(Model, IEnumerable) %>
    <tr class="payment-row">
        <td><%= item.ProgramID %></td><td><%= item.ScheduleID %></td><td><%= CDate(item.StartDate).ToShortDateString() %></td><td><%= CDate(item.StopDate).ToShortDateString() %></td>
        <td><%= item.PaymentTypeID %></td><td><%= item.RateTypeID %></td><td><%= item.CareTimeID %></td>
        <td class="rate"><%= String.Format("{0:N2}", item.Rate) %></td><td class="units"><%= item.Units %></td><td class="total"><%= String.Format("{0:N2}", item.Total) %></td>
        <td><%= If(TypeOf item Is CAREData.ProviderPaymentEntry AndAlso item.RMRCapped, "Yes", "No") %></td><td><%= Html.Encode(If(TypeOf item Is CAREData.ProviderPaymentEntry, item.Notes, item.PayWho)) %><% If CInt(If(ViewData("HasEditRights"), 1)) = 1 Then %> <form data-call method="get" action="<%= Url.Action("EditDetail") %>"><input type="hidden" name="id" value="<%= item.ID %>" /><input type="submit" value="Edit" /></form><% End If %></td>
    </tr>
    <% Next %>
</table>
<% If ViewData("CalcScheduleIDs") <> "" Then %><form data-call method="get" action="<%= Url.Action("ScheduleNOACert") %>"><input type="hidden" name="ScheduleIDs" value="<%= ViewData("CalcScheduleIDs") %>" /><input type="submit" value="Schedules' NOA certificates" /></form><% End If %>
