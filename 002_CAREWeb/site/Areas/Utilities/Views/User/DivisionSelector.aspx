<%@ Page Title="Divisions" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Divisions of <%= Html.Encode(ViewData("FirstName") & " " & ViewData("LastName")) %></h2>
    <% Dim allowed = CType(ViewData("AllowedUserDivisions"), MultiSelectList).Items.Cast(Of CAREData.Division).ToList()
       Dim available = CType(ViewData("AvailableUserDivisions"), MultiSelectList).Items.Cast(Of CAREData.Division).ToList() %>
    <form data-call method="post" action="<%= Url.Action("UpdateDivisions", New With {.id = ViewData("userID")}) %>">
        <% For Each f In {"divisionID", "GroupID", "Logon", "FirstName", "LastName"} %>
        <input type="hidden" name="<%= If(f = "divisionID", "DivisionID", f) %>" value="<%= Html.AttributeEncode(ViewData(f)) %>" />
        <% Next %>
        <select name="AllowedUserDivisions" multiple="multiple">
        <% For Each d In allowed %><option value="<%= d.ID %>" selected="selected"><%= Html.Encode(d.Name) %></option><% Next %>
        <% For Each d In available %><option value="<%= d.ID %>"><%= Html.Encode(d.Name) %></option><% Next %>
        </select>
        <input type="submit" value="Save divisions" />
    </form>
</asp:Content>
