<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<p class="error"><%= Html.Encode(ViewData("ErrorSummary")) %></p>
