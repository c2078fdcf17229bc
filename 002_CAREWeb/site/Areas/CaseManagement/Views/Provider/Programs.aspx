<%@ Page Title="Provider programs" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<form method="post" action="<%= Url.Action("UpdatePrograms", "Provider", New With {.id = Model.ID}) %>">
<ul>
<% For Each p In If(ViewData("AssignedPrograms"), New List(Of CAREData.ProviderProgramListItem)) %>
<li><input type="checkbox" name="assigned_programs" value="<%= p.ProgramID %>" checked="checked" /> <%= Html.Encode(p.ProgramName) %></li>
<% Next %>
<% For Each p In If(ViewData("UnassignedPrograms"), New List(Of CAREData.ProviderProgramListItem)) %>
<li><input type="checkbox" name="assigned_programs" value="<%= p.ProgramID %>" /> <%= Html.Encode(p.ProgramName) %></li>
<% Next %>
</ul>
<input type="submit" value="Save" />
</form>
</asp:Content>
