<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.ViewActivityItem)" %>
<% If Model IsNot Nothing Then %>
<table class="activity">
    <tr><th>Entered by</th><td><%= Html.Encode(Model.InsertUser) %></td><th>on</th><td><%= Html.Encode(Model.EntryDate) %></td></tr>
    <tr><th>Updated by</th><td><%= Html.Encode(Model.UpdateUser) %></td><th>on</th><td><%= Html.Encode(Model.UpdateDate) %></td></tr>
    <tr><th>Audited by</th><td><%= Html.Encode(Model.AuditUser) %></td><th>on</th><td><%= Html.Encode(Model.AuditDate) %></td></tr>
    <tr><th>Audit detail</th><td colspan="3"><%= Html.Encode(Model.AuditDetail) %></td></tr>
</table>
<% End If %>
