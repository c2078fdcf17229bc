<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A rate book's details (RateBook_subRateBookDetailItem rows), each opened for editing through EditDetail. --%>
<% Html.RenderPartial("ListContent", Model, New ViewDataDictionary()) %>
<ul>
<% For Each d In Model %>
    <li><a href="<%= Url.Action("EditDetail", New With {.RateBookID = ViewData("RateBookID"), .RateBookDetailID = d.RateBookDetailID, .RateBookDetailDisplay = ViewData("RateDisplay")}) %>">Edit detail <%= d.RateBookDetailID %></a></li>
<% Next %>
</ul>
