<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The federal holidays of a year to copy as the provider's non-operational days (CopyFedsHolidays takes the chosen
     dates joined, the year and the provider). --%>
<form data-call method="get" action="<%= Url.Action("CopyFedsHolidays", "ProviderNonOperationalDay") %>" data-checks='[{"url":"<%= Url.Action("ValidateHolidaysExceedNonOpDaysLimit", "ProviderNonOperationalDay") %>","get":true,"with":{"nonOpDates":"Dates"},"flag":"result","ok":true}]'>
<%= Html.Hidden("ProviderID", ViewData("ProviderID")) %>
<% Html.RenderPartial("_HolidaySelectorDetail") %>
<input type="submit" value="Copy" />
</form>
<form data-call method="get" action="<%= Url.Action("HolidaySelectorDetail", "ProviderNonOperationalDay") %>"><label>Another year <input type="text" name="Year" /></label> <input type="submit" value="Its federal holidays" /></form>
