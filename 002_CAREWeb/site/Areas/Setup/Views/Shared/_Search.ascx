<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A setup screen's search form: one field for each parameter of its controller's Search action, sent to Search. --%>
<% Dim search = ViewContext.Controller.GetType().GetMethods().FirstOrDefault(Function(m) m.Name = "Search") %>
<% If search IsNot Nothing Then %>
<form method="get" action="<%= Url.Action("Search") %>">
    <% For Each p In search.GetParameters() %>
    <label for="search_<%= p.Name %>"><%= Html.Encode(p.Name) %></label> <input type="text" id="search_<%= p.Name %>" name="<%= p.Name %>" />
    <% Next %>
    <input type="submit" value="Search" />
</form>
<% End If %>
