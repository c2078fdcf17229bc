<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The provider search criteria; ProviderController.Search reads them from the query string. --%>
<form method="get" novalidate="novalidate" action="<%= Url.Action("Search", "Provider") %>">
<% For Each f In {"providerID", "providerName", "payeeName", "APID", "taxID", "licenseNumber", "phoneNumber", "CellPhoneNumber", "Email", "streetAddress", "city", "state", "zipCode"} %>
    <label for="<%= f %>"><%= f %></label> <%= Html.TextBox(f) %>
<% Next %>
    <label for="denied">denied</label> <%= Html.TextBox("denied", "0") %>
    <input type="submit" value="Search" />
</form>
