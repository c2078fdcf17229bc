<%@ Page Title="Child SpecialNeeds" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<p><a href="<%= Url.Action("Add", "ChildSpecialNeed", New With {.childID = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ChildSpecialNeed", New With {.childID = Model.ID}) %>
</asp:Content>
