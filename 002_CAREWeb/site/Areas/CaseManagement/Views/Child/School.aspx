<%@ Page Title="Child School" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<p><a href="<%= Url.Action("Add", "ChildSchool", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ChildSchool", New With {.parentId = Model.ID}) %>
<form data-call method="get" action="<%= Url.Action("SchoolDetail", "ChildSchool") %>"><%= Html.Hidden("id", Model.ID) %><input type="submit" value="School detail" /></form>
</asp:Content>
