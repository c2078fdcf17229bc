<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The care time's own ID, which the overlap check of Update (and Create) leaves out of the care times it compares with (form("CareTimeID")). --%>
<% If Model IsNot Nothing Then %><input type="hidden" name="CareTimeID" value="<%= Model.ID %>" /><% End If %>
