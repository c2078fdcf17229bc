<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The child search criteria; ChildController.Search reads them from the query string. --%>
<form method="get" action="<%= Url.Action("Search", "Child") %>">
<% For Each f In {"childID", "childName", "caseNumber", "birthDateFrom", "birthDateTo", "termDateFrom", "termDateTo"} %>
    <label for="<%= f %>"><%= f %></label> <%= Html.TextBox(f) %>
<% Next %>
    <label for="showTerminated">showTerminated</label> <%= Html.TextBox("showTerminated", "2") %>
    <input type="submit" value="Search" />
</form>
