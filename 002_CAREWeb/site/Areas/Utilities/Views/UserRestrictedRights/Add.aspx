<%@ Page Title="Add restricted right" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.UserRestrictedRightsItem)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add restricted right</h2>
    <form method="post" action="<%= Url.Action("Create", New With {.parentId = ViewData("UserID")}) %>">
        <% Html.RenderPartial("_Fields", Model) %>
        <input type="submit" value="Add" />
    </form>
</asp:Content>
