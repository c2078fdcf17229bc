<%@ Page Title="Provider LaserficheDocuments" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<form method="get"><label for="query">Search (date,category,description)</label> <%= Html.TextBox("query", String.Join(",", DirectCast(ViewData("query"), String()))) %> <input type="submit" value="Search" /></form>
<form method="get" action="<%= Url.Action("ListBySearchQuery", "ProviderLaserficheDocument", New With {.id = Nothing, .parentId = Nothing}) %>"><%= Html.Hidden("parentId", Model.ID) %><label for="listquery">Search in the documents' own list</label> <input type="text" id="listquery" name="query" /> <input type="submit" value="Search" /></form>
<p><a href="<%= Url.Action("Add", "ProviderLaserficheDocument", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContentBySearchQuery", "ProviderLaserficheDocument", New With {.parentId = Model.ID, .query = String.Join(",", DirectCast(ViewData("query"), String()))}) %>
</asp:Content>
