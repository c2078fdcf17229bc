<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<ul id="reportfavorites">
<% If ViewData("ReportFavorites") IsNot Nothing Then
       For Each name As String In ViewData("ReportFavorites") %>
    <li><%= Html.Encode(name) %> <a href="<%= Url.RouteUrl("CaseManagementRemoveFavorite", New With {.ReportName = name}) %>">remove</a></li>
<%     Next
   End If %>
</ul>
