<%@ Page Title="List" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2><%= Html.Encode(If(ViewData("SetupItemDisplay"), ViewContext.RouteData.Values("controller"))) %></h2>
    <p><a href="<%= Url.Action("Add", New With {.parentId = ViewData("parentId")}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", New With {.parentId = ViewData("parentId")}) %>
</asp:Content>
