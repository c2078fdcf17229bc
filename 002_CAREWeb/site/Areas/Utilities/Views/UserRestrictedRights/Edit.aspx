<%@ Page Title="Edit restricted right" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.UserRestrictedRightsItem)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Edit restricted right</h2>
    <form method="post" action="<%= Url.Action("Update", New With {.id = Model.ID, .parentId = ViewData("UserID")}) %>">
        <% Html.RenderPartial("_Fields", Model) %>
        <input type="submit" value="Save" />
    </form>
</asp:Content>
