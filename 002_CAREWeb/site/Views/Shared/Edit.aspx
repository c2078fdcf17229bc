<%@ Page Title="Edit" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Edit <%= Html.Encode(If(ViewData("SetupItemDisplay"), ViewContext.RouteData.Values("controller"))) %></h2>
    <form method="post" action="<%= Url.Action("Update", New With {.id = If(ViewContext.RouteData.Values("id"), Request.QueryString("id")), .parentId = ViewData("parentId")}) %>">
        <% Html.RenderPartial("_Fields", Model)
           If ViewEngines.Engines.FindPartialView(ViewContext.Controller.ControllerContext, "_MoreFields").View IsNot Nothing Then Html.RenderPartial("_MoreFields") %>
        <input type="submit" value="Save" />
    </form>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
