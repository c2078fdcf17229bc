<%@ Page Title="Add" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add <%= Html.Encode(ViewData("SetupItemDisplay")) %></h2>
    <form method="post" enctype="multipart/form-data" action="<%= Url.Action("Create", New With {.parentId = ViewData("parentId")}) %>">
        <input type="hidden" name="AgencyID" value="0" />
        <% Html.RenderPartial("_Fields", Model) %>
        <% Html.RenderAction("AgencyLogo") %>
        <input type="submit" value="Save" />
    </form>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
