<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- One input a property, named as the action's TryUpdateModel list names it: ViewData("Fields") holds the names,
     a name with "=" after it takes its choices from that ViewData list (ID/Name). --%>
<table>
<% For Each spec As String In ViewData("Fields")
       Dim name = spec.Split("="c)(0)
       Dim prop = Model.GetType().GetProperty(name)
       Dim value = If(prop Is Nothing, Nothing, prop.GetValue(Model, Nothing))
       Dim kind = If(prop Is Nothing, GetType(String), If(Nullable.GetUnderlyingType(prop.PropertyType), prop.PropertyType)) %>
<tr><td><label for="<%= name %>"><%= name %></label></td><td>
<% If spec.Contains("=") Then %>
    <select id="<%= name %>" name="<%= name %>"><option value=""></option>
    <% For Each i In ViewData(spec.Split("="c)(1)) %>
        <option value="<%= i.ID %>"<%= If(value IsNot Nothing AndAlso CStr(value) = CStr(i.ID), " selected=""selected""", "") %>><%= Html.Encode(i.Name) %></option>
    <% Next %>
    </select>
<% ElseIf kind Is GetType(Boolean) Then %>
    <%= Html.CheckBox(name, If(value, False)) %>
<% ElseIf kind Is GetType(Date) Then %>
    <%= Html.TextBox(name, If(value Is Nothing, "", CDate(value).ToShortDateString())) %>
<% Else %>
    <%= Html.TextBox(name, value) %>
<% End If %>
</td></tr>
<% Next %>
</table>
