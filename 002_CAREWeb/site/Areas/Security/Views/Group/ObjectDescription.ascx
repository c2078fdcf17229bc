<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<p id="ObjectDescription"><%= Html.Encode(ViewData("ObjectDescription")) %></p>
