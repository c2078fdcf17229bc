<%@ Page Title="Edit" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Edit <%= Html.Encode(ViewData("SetupItemDisplay")) %></h2>
    <% Dim id = ViewContext.RouteData.Values("id") %>
    <form method="post" enctype="multipart/form-data" action="<%= Url.Action("Update", New With {.id = id, .parentId = ViewData("parentId")}) %>">
        <input type="hidden" name="AgencyID" value="<%= id %>" />
        <% Html.RenderPartial("_Fields", Model) %>
        <p><%= If(CBool(If(ViewData("LogoStored"), False)), "A logo is stored.", "No logo is stored.") %></p>
        <% Html.RenderAction("AgencyLogo") %>
        <input type="submit" value="Save" />
    </form>
    <% For Each slot In {"Filepath", "Signature1", "Signature2"} %>
    <form data-call method="post" action="<%= Url.Action("DeleteLogo", New With {.FileName = slot, .AgencyID = id}) %>" style="display:inline"><input type="submit" value="Remove <%= If(slot = "Filepath", "logo", slot) %>" /></form>
    <% Next %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
