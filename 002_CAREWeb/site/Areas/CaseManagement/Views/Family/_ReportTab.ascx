<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A case-file tab that prints a report of the family: the model "Controller Action Field ..." posts the fields to the
     Reports area's controller and action. "Name?" is a check box, "Name~v" a hidden value (the family's ID), a field
     whose ViewData holds a SelectList a choice, any other a box showing ViewData(Name). --%>
<% Dim parts = CStr(Model).Split(" "c) %>
<form method="post" action="<%= Url.Action(parts(1), parts(0), New With {.Area = "Reports"}) %>" target="_blank" <% Html.RenderPartial("_FormRules") %>>
<% For Each f In parts.Skip(2)
       Dim name = f.TrimEnd("?"c).Split("~"c)(0) %>
    <% If f.Contains("~") Then %><%= Html.Hidden(name, f.Split("~"c)(1)) %>
    <% Else %><p><label for="<%= name %>"><%= name %></label>
    <% If f.EndsWith("?") Then %><input type="checkbox" id="<%= name %>" name="<%= name %>" value="true" />
    <% ElseIf TypeOf ViewData(name) Is SelectList Then %><%= Html.DropDownList(name, CType(ViewData(name), SelectList)) %>
    <% Else %><%= Html.TextBox(name, ViewData(name)) %><% End If %></p><% End If %>
<% Next %>
    <input type="submit" value="Print" />
</form>
