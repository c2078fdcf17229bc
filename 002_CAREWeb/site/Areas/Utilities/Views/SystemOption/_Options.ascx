<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of String())" %>
<%-- Model: the category, then the names of its options. An option shows when the options table holds it. --%>
<h2>System options: <%= Html.Encode(Model(0)) %></h2>
<form method="post" action="<%= Url.Action("UpdateOptions") %>">
    <input type="hidden" name="OptionCategory" value="<%= Model(0) %>" />
    <table>
    <% For Each name In Model.Skip(1)
           If ViewData(name) Is Nothing Then Continue For
           Dim value As String = ViewData(name).ToString() %>
        <tr><td><label for="<%= name %>"><%= name %></label></td>
            <td><% If value.ToLower() = "true" Or value.ToLower() = "false" Then %><%= Html.CheckBox(name, value.ToLower() = "true") %><% Else %><%= Html.TextBox(name, value) %><% End If %></td></tr>
    <% Next %>
    </table>
    <input type="submit" value="Save" />
</form>
<p><%= Html.ActionLink("System options", "Index") %></p>
