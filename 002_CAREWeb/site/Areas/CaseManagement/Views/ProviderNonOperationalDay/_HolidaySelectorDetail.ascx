<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%= Html.Hidden("Year", ViewData("Year")) %>
<ul>
<% For Each h In If(ViewData("HolidayList"), New List(Of CAREData.FederalHolidays)) %>
<li><input type="checkbox" name="Dates" value="<%= If(h.Date Is Nothing, "", CDate(h.Date).ToString("MM/dd/yyyy")) %>" /> <%= Html.Encode(h.Name) %> <%= If(h.Date Is Nothing, "", CDate(h.Date).ToString("MM/dd/yyyy")) %></li>
<% Next %>
</ul>
