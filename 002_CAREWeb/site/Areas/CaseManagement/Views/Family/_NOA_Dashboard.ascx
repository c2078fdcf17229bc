<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<h4>Notices of action</h4>
<% If Model IsNot Nothing Then %>
<table><tr><th>ID</th><th>NOA date</th><th>Effective date</th></tr>
<% For Each n As CAREData.FamilyNOA In Model %>
<tr><td><%= n.ID %></td><td><%= n.NOADate %></td><td><%= n.EffectiveDate %></td></tr>
<% Next %>
</table>
<% End If %>
