<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The user's favorite reports (the dashboard's list; AddFavorite's and RemoveFavorite's answer), each removed in place. --%>
<table id="reportfavorites">
<% If ViewData("ReportFavorites") IsNot Nothing Then
       For Each name As String In ViewData("ReportFavorites") %>
    <tr><td><%= Html.Encode(name) %></td><td><form data-call method="get" action="<%= Url.RouteUrl("CaseManagementRemoveFavorite", New With {.ReportName = name}) %>"><input type="submit" value="Remove" /></form></td></tr>
<%     Next
   End If %>
</table>
