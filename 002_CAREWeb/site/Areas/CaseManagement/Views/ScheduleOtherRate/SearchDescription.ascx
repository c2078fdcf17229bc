<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.OtherRateDescription))" %>
<%-- The other-rate descriptions to pick from for a schedule's other rate. --%>
<ul>
<% For Each d In Model %>
<li><%= d.ID %>: <%= Html.Encode(d.Name) %></li>
<% Next %>
</ul>
