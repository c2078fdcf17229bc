<%@ Page Title="Add property" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.ObjectControlProperty)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add property</h2>
    <form method="post" action="<%= Url.Action("Create", New With {.ObjectControlID = ViewData("ObjectControlID")}) %>">
        <% Html.RenderPartial("_Fields", Model) %>
        <input type="submit" value="Add" />
    </form>
</asp:Content>
