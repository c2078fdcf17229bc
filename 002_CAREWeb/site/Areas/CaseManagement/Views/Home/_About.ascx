<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<h3>About CARE</h3>
<table>
<% For Each key In New String() {"AgencyName", "Version", "LicenseNo", "ExpirationDate", "DatabaseName", "ServerName", "SQLVersion", "WebServer", "IISVersion", "UserOS"} %>
    <tr><td><%= key %></td><td><%= Html.Encode(ViewData(key)) %></td></tr>
<% Next %>
</table>
