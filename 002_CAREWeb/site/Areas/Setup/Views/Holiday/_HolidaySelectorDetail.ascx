<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The federal holidays of a year (HolidayList), added to the agency's holidays through CopyFedsHolidays. --%>
<% Dim holidays = CType(ViewData("HolidayList"), IEnumerable).Cast(Of Object)().ToList() %>
<table class="list">
    <tr><th>Holiday</th><th>Date</th></tr>
    <% For Each h In holidays %><tr><td><%= Html.Encode(h.Name) %></td><td><%= CDate(h.Date).ToShortDateString() %></td></tr><% Next %>
</table>
<% ViewData("Dates") = String.Join(",", holidays.Select(Function(h) CDate(h.Date).ToShortDateString()))
   ViewData("FormAction") = "CopyFedsHolidays" : Html.RenderPartial("_ActionForm") %>
