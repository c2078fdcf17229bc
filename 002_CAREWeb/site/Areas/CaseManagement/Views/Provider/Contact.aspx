<%@ Page Title="Provider Contact" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<p><a href="<%= Url.Action("Add", "ProviderContact", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ProviderContact", New With {.parentId = Model.ID}) %>
<form data-call method="get" action="<%= Url.Action("CellPhoneContacts", "ProviderContact", New With {.id = Nothing, .ProviderID = Model.ID}) %>"><input type="submit" value="Has a cell phone contact?" /></form>
</asp:Content>
