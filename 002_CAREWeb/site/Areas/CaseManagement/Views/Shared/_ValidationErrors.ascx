<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The field messages that SecureController.ProcessValidationErrors leaves in ViewData("ValidationErrors"). --%>
<% If ViewData("ValidationErrors") IsNot Nothing Then %>
<ul class="validationerrors">
    <% For Each e In ViewData("ValidationErrors") %>
    <li><%= Html.Encode(e.Field) %>: <%= e.Message %></li>
    <% Next %>
</ul>
<% End If %>
