<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<% Dim allowed = CType(ViewData("AllowedUserDivisions"), MultiSelectList).Items.Cast(Of CAREData.Division).ToList()
   Dim available = CType(ViewData("AvailableUserDivisions"), MultiSelectList).Items.Cast(Of CAREData.Division).ToList() %>
<h4>Divisions</h4>
<form data-call method="post" action="<%= Url.Action("UserDivisions", "Group", New With {.area = "Security"}) %>">
    <input type="hidden" name="userID" value="<%= If(Model IsNot Nothing, Model.ID, Request("userID")) %>" />
    <select name="AllowedUserDivisions" multiple="multiple">
    <% For Each d In allowed %><option value="<%= d.ID %>" selected="selected"><%= Html.Encode(d.Name) %></option><% Next %>
    <% For Each d In available %><option value="<%= d.ID %>"><%= Html.Encode(d.Name) %></option><% Next %>
    </select>
    <input type="submit" value="Save divisions" />
</form>
