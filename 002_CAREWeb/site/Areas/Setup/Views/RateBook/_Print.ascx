<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The rate book report for this book (RateBookID). --%>
<p><a href="<%= Url.Action("Index", "RateBookReport", New With {.Area = "Reports", .RateBookID = ViewData("RateBookID")}) %>">Rate book report</a></p>
