<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The criteria a report controller refused (ReportController.Preview, ProcessCriteriaErrors): the summary and each rule's message. --%>
<div class="report-criteria-errors">
    <% If ViewData("ErrorSummary") IsNot Nothing Then %><p><%= Html.Encode(ViewData("ErrorSummary")) %></p><% End If %>
    <% If ViewData("ValidationErrors") IsNot Nothing Then %>
    <ul>
        <% For Each e In ViewData("ValidationErrors") %>
        <li><%= Html.Encode(e.Field) %>: <%= e.Message %></li>
        <% Next %>
    </ul>
    <% End If %>
</div>
