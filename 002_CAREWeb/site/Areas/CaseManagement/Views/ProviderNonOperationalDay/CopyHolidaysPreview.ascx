<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Copies the agency's holidays between two dates as the provider's non-operational days (CopyHolidays). --%>
<form data-call method="get" action="<%= Url.Action("CopyHolidays", "ProviderNonOperationalDay") %>">
<%= Html.Hidden("parentId", ViewContext.RouteData.Values("parentId")) %>
<% For Each f In {"classroomId", "Startdate", "StopDate"} %>
<label for="<%= f %>"><%= f %></label> <%= Html.TextBox(f) %>
<% Next %>
<label for="Pay">Pay</label> <%= Html.TextBox("Pay", "0") %>
<input type="submit" value="Copy" />
</form>
