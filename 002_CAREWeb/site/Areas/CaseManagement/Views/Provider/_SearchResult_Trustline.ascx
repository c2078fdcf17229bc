<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.SearchProviderTrustLineResult))" %>
<table>
<tr><th>ID</th><th>Secondary ID</th><th>Name</th><th>Case number</th></tr>
<% For Each p In Model %>
<tr><td><%= Html.ActionLink(CStr(p.Provider_ID), "Trustline", "Provider", New With {.id = p.Provider_ID}, Nothing) %></td><td><%= Html.Encode(p.Secondary_ID) %></td><td><%= Html.Encode(p.Provider_Name) %></td><td><%= Html.Encode(p.Case_Number) %></td></tr>
<% Next %>
</table>
