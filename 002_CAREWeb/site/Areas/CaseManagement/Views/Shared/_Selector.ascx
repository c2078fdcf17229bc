<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- An assign/unassign list of the child and provider screens (tasks of a reminder or compliance record, required
     documents of a request or certificate): ViewData Assigned and Unassigned (items with ID and Name), posted as
     the comma-joined field SelectorField to SelectorAction (called in place where ViewData SelectorCall is set). --%>
<% If ViewData("ErrorSummary") IsNot Nothing Then %><p class="error"><%= Html.Encode(ViewData("ErrorSummary")) %></p><% End If %>
<form<%= If(ViewData("SelectorCall") IsNot Nothing, " data-call", "") %> method="post" action="<%= ViewData("SelectorAction") %>">
<ul>
<% For Each pair In {New With {.Items = ViewData("Assigned"), .Checked = " checked=""checked"""}, New With {.Items = ViewData("Unassigned"), .Checked = ""}} %>
<% If pair.Items IsNot Nothing Then %><% For Each item In pair.Items %>
<li><input type="checkbox" name="<%= ViewData("SelectorField") %>" value="<%= item.ID %>"<%= pair.Checked %> /> <%= Html.Encode(item.Name) %></li>
<% Next %><% End If %>
<% Next %>
</ul>
<input type="submit" value="Save" />
</form>
