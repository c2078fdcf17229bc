<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A year's federal holidays, copied as the provider's non-operational days (CopyFedsHolidays takes the chosen dates
     joined, the year and the provider: the selector's, or the one the other year's form sends). --%>
<form data-call method="get" action="<%= Url.Action("CopyFedsHolidays", "ProviderNonOperationalDay") %>" data-checks='[{"url":"<%= Url.Action("ValidateHolidaysExceedNonOpDaysLimit", "ProviderNonOperationalDay") %>","get":true,"with":{"nonOpDates":"Dates"},"flag":"result","ok":true}]'>
<%= Html.Hidden("ProviderID", If(ViewData("ProviderID"), Request.QueryString("ProviderID"))) %>
<%= Html.Hidden("Year", ViewData("Year")) %>
<ul>
<% For Each h In If(ViewData("HolidayList"), New List(Of CAREData.FederalHolidays)) %>
<li><input type="checkbox" name="Dates" value="<%= If(h.Date Is Nothing, "", CDate(h.Date).ToString("MM/dd/yyyy")) %>" /> <%= Html.Encode(h.Name) %> <%= If(h.Date Is Nothing, "", CDate(h.Date).ToString("MM/dd/yyyy")) %></li>
<% Next %>
</ul>
<input type="submit" value="Copy" />
</form>
