<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage" %>
<%-- Fee lines of any of the fee tables; each links its Edit by the key its controller's Edit takes (familyFeeEntryID ...,
     id for the projection's inherited Edit). --%>
<table class="lines">
    <tr><th>ID</th><th>Family</th><th>Child</th><th>Program</th><th>Provider</th><th>Start</th><th>Stop</th><th>Rate</th><th>Units</th><th>Total</th><th></th></tr>
<% Dim total As Decimal = 0
   Dim key As String = ViewContext.Controller.GetType().GetMethod("Edit").GetParameters()(0).Name
   For Each r In CType(Model, IEnumerable)
       total += CDec(r.Total) %>
    <tr><td><%= r.ID %></td><td><%= r.FamilyID %></td><td><%= r.ChildID %></td><td><%= r.ProgramID %></td><td><%= r.ProviderID %></td>
        <td><%= CDate(r.StartDate).ToString("MM/dd/yyyy") %></td><td><%= CDate(r.StopDate).ToString("MM/dd/yyyy") %></td>
        <td><%= CDec(r.Rate).ToString("0.00") %></td><td><%= CDec(r.Units).ToString("0.##") %></td><td><%= CDec(r.Total).ToString("0.00") %></td>
        <td><a href="<%= Url.Action("Edit") %>?<%= key %>=<%= r.ID %>">Edit</a></td></tr>
<% Next %>
    <tr><td colspan="9">Total</td><td id="linestotal"><%= total.ToString("0.00") %></td><td></td></tr>
</table>
