<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<form method="get" action="<%= Url.Action("Search_Trustline", "Provider") %>">
<% For Each f In {"providerID", "SecondaryID", "ProviderName", "CaseNumber"} %>
    <label for="<%= f %>"><%= f %></label> <%= Html.TextBox(f) %>
<% Next %>
    <input type="submit" value="Search" />
</form>
