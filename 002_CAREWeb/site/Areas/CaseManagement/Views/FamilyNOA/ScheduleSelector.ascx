<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The schedules a notice lists; posted to UpdateScheduleListing, one value a row in each list. --%>
<form method="post" action="<%= Url.Action("UpdateScheduleListing") %>">
    <%= Html.Hidden("FamilyNOAID", ViewData("FamilyNOAID")) %>
    <%= Html.Hidden("IncludeClosedSched", CBool(If(ViewData("IncludeClosedSched"), False))) %>
    <table>
    <tr><th>Child</th><th>Provider</th><th>Start</th><th>Stop</th><th>Type</th><th>On the notice</th></tr>
    <% For Each s As CAREData.FamilyNOAChildSchedule_ScheduleListing_Item In If(ViewData("ScheduleList"), ViewData("scheduleList")) %>
    <tr><td><%= Html.Encode(s.ChildName) %><input type="hidden" name="FamilyNOAChildScheduleid" value="<%= s.FamilyNOAChildScheduleID %>" /></td>
        <td><%= Html.Encode(s.ProviderName) %></td><td><%= If(s.StartDate.HasValue, s.StartDate.Value.ToShortDateString(), "") %></td>
        <td><%= If(s.StopDate.HasValue, s.StopDate.Value.ToShortDateString(), "") %></td><td><%= s.Type %></td>
        <td><select name="includeOnNOA"><option value="False">No</option><option value="True"<%= If(s.IncludeOnNOA, " selected=""selected""", "") %>>Yes</option></select></td></tr>
    <% Next %>
    </table>
    <input type="submit" value="Save" />
</form>
