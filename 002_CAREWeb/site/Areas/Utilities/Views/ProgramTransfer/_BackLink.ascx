<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Back to the transfer screen (Index): its pairs and the Transfer form. --%>
<p><%= Html.ActionLink("Back to the list", "Index", New With {.id = Nothing}) %></p>
