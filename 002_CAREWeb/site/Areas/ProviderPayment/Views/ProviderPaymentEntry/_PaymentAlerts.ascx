<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<p class="notice"><%= Html.Encode(ViewData("AlertMsg")) %></p>
<p class="notice"><%= Html.Encode(ViewData("SchedAlertMsg")) %></p>
