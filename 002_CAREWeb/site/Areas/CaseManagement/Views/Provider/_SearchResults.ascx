<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.SearchProviderResult))" %>
<table>
<tr><th>ID</th><th>Name</th><th>Payee</th><th>Address</th><th>City</th><th>Type</th></tr>
<% For Each p In Model %>
<tr><td><%= Html.ActionLink(CStr(p.ID), "Show", "Provider", New With {.id = p.ID}, Nothing) %></td><td><%= Html.Encode(p.Name) %></td><td><%= Html.Encode(p.PayeeName) %></td><td><%= Html.Encode(p.Address1) %></td><td><%= Html.Encode(p.City) %></td><td><%= Html.Encode(p.Type) %></td></tr>
<% Next %>
</table>
