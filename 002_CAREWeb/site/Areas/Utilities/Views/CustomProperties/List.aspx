<%@ Page Title="Custom properties" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Custom properties</h2>
    <% ' The control's ID as List reads it: from the query, or from its route (CustomProperties/{ObjectControlID}/List).
       Dim id = If(Request("objectControlID"), ViewContext.RouteData.Values("ObjectControlID")) %>
    <p><%= Html.ActionLink("Add a property", "Add", New With {.ObjectControlID = id}) %> | <%= Html.ActionLink("Forms", "Index") %></p>
    <% Html.RenderAction("ListContent", New With {.objectControlID = id}) %>
</asp:Content>
