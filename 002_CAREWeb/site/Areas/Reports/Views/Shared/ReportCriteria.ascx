<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A report's criteria form (PLAN.md "Reports"), posted to the action named first in the model "Action Field Field ...":
     each field is a form name that the action reads; "Name?" is a check box, "Name=v:Label|v:Label" a choice (_ for a
     space), "Name*v:Label|..." radio buttons with none chosen (the field is then not posted), "Name~v" a box holding v; a plain box shows ViewData(Name) when the controller sets it,
     "Name!" one the report cannot run without (data-required: its client rules, care.js, then fail when it is empty). --%>
<% Dim parts = CStr(Model).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries) %>
<form method="post" action="<%= Url.Action(parts(0)) %>" target="_blank">
<% For Each f In parts.Skip(1)
       Dim name = f.Split("?"c, "="c, "~"c, "*"c, "!"c)(0) %>
    <p><label for="<%= name %>"><%= name %></label>
    <% If f.EndsWith("?") Then %><input type="checkbox" id="<%= name %>" name="<%= name %>" value="true" />
    <% ElseIf f.Contains("*") Then
           For Each o In f.Substring(f.IndexOf("*") + 1).Split("|"c) %><input type="radio" name="<%= name %>" value="<%= o.Split(":"c)(0) %>" /><%= o.Split(":"c)(1).Replace("_", " ") %> <% Next %>
    <% ElseIf f.Contains("=") Then %><select id="<%= name %>" name="<%= name %>">
        <% For Each o In f.Substring(f.IndexOf("=") + 1).Split("|"c) %><option value="<%= o.Split(":"c)(0) %>"><%= o.Split(":"c)(1).Replace("_", " ") %></option><% Next %>
    </select>
    <% Else %><input type="text" id="<%= name %>" name="<%= name %>"<%= If(f.EndsWith("!"), " data-required=""data-required""", "") %> value="<%= Html.AttributeEncode(If(f.Contains("~"), f.Substring(f.IndexOf("~") + 1), ViewData(name))) %>" /><% End If %></p>
<% Next %>
    <input type="submit" value="View report" />
</form>
