<%@ Page Title="Custom properties" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Custom properties</h2>
    <p><%= Html.ActionLink("Add a property", "Add", New With {.ObjectControlID = Request("objectControlID")}) %> | <%= Html.ActionLink("Forms", "Index") %></p>
    <% Html.RenderAction("ListContent", New With {.objectControlID = Request("objectControlID")}) %>
</asp:Content>
