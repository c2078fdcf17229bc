<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The employers to pick a company name from. --%>
<ul>
<% For Each c In If(ViewData("CompanyName"), New List(Of CAREData.Employer)) %>
<li><%= Html.Encode(c.Name) %></li>
<% Next %>
</ul>
