<%@ Page Title="Add" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add <%= Html.Encode(If(ViewData("SetupItemDisplay"), ViewContext.RouteData.Values("controller"))) %></h2>
    <form method="post" action="<%= Url.Action("Create", New With {.parentId = ViewData("parentId")}) %>">
        <% Html.RenderPartial("_Fields", Model) %>
        <input type="submit" value="Save" />
    </form>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
