<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of Dictionary(Of String, String))" %>
<table class="list">
<% For Each item In Model %>
<tr><th><%= Html.Encode(item.Key) %></th><td><%= Html.Encode(item.Value) %></td></tr>
<% Next %>
</table>
