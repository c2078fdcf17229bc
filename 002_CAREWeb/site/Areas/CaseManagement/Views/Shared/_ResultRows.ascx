<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A list of result rows (a procedure's complex type) as a table of its scalar properties. --%>
<% Dim props As System.Reflection.PropertyInfo() = Nothing %>
<table>
<% For Each row In Model
       If props Is Nothing Then
           props = row.GetType().GetProperties().Where(Function(p) p.PropertyType.IsValueType OrElse p.PropertyType Is GetType(String)).Where(Function(p) p.GetIndexParameters().Length = 0).ToArray() %>
    <tr><% For Each p In props %><th><%= p.Name %></th><% Next %></tr>
<%     End If %>
    <tr><% For Each p In props %><td><%= Html.Encode(p.GetValue(row, Nothing)) %></td><% Next %></tr>
<% Next %>
</table>
