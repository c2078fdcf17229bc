<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The choice between a regular and a variable schedule row. --%>
<p><%= Html.Encode("Regular schedule | Variable schedule") %></p>
