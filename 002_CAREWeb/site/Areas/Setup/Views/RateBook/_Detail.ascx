<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A rate book's details (RateBook_subRateBookDetailItem rows), each opened for editing in place through EditDetail. --%>
<% Html.RenderPartial("ListContent", Model, New ViewDataDictionary()) %>
<% ' Opened for editing only by a user who may edit rate book details.
   If ViewData("RateBookDetailRights") Is Nothing OrElse ViewData("RateBookDetailRights").CanEdit Then %>
<ul>
<% For Each d In Model %>
    <li><form data-call method="get" action="<%= Url.Action("EditDetail") %>"><input type="hidden" name="RateBookID" value="<%= ViewData("RateBookID") %>" /><input type="hidden" name="RateBookDetailID" value="<%= d.RateBookDetailID %>" /><input type="hidden" name="RateBookDetailDisplay" value="<%= ViewData("RateDisplay") %>" /><input type="submit" value="Edit detail <%= d.RateBookDetailID %>" /></form></li>
<% Next %>
</ul>
<% End If %>
