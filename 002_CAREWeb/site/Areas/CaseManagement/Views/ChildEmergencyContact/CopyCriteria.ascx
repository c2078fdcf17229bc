<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Child)" %>
<%-- The child's brothers and sisters to copy its emergency contacts to (CopyToOtherChildren takes their IDs joined). --%>
<form data-call method="get" action="<%= Url.Action("CopyToOtherChildren", "ChildEmergencyContact") %>">
<%= Html.Hidden("ChildID", Model.ID) %>
<ul>
<% For Each c In If(ViewData("ChildrenList"), New List(Of CAREData.Child)) %>
<li><input type="checkbox" name="IDs" value="<%= c.ID %>" /> <%= Html.Encode(c.FirstName & " " & c.LastName) %></li>
<% Next %>
</ul>
<input type="submit" value="Copy" />
</form>
