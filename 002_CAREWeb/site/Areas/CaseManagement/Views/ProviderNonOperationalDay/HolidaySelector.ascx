<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The federal holidays of a year to copy as the provider's non-operational days; another year's (HolidaySelectorDetail)
     open in place, with their own Copy. --%>
<% Html.RenderPartial("_HolidaySelectorDetail") %>
<form data-call method="get" action="<%= Url.Action("HolidaySelectorDetail", "ProviderNonOperationalDay") %>"><%= Html.Hidden("ProviderID", ViewData("ProviderID")) %><label>Another year <input type="text" name="Year" /></label> <input type="submit" value="Its federal holidays" /></form>
