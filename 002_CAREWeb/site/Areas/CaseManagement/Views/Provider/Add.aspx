<%@ Page Title="New provider" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>New provider</h2>
<% If ViewData("ValidationErrors") IsNot Nothing Then %>
<ul class="errors"><% For Each e In ViewData("ValidationErrors") %><li><%= Html.Encode(e.Field) %>: <%= e.Message %></li><% Next %></ul>
<% End If %>
<form method="post" action="<%= Url.Action("Create", "Provider") %>">
    <% Html.RenderPartial("_ProviderFields", Model) %>
    <input type="submit" value="Save" />
</form>
</asp:Content>
