<%@ Page Title="Child LOA" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<p><a href="<%= Url.Action("Add", "ChildLOA", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ChildLOA", New With {.parentId = Model.ID}) %>
</asp:Content>
