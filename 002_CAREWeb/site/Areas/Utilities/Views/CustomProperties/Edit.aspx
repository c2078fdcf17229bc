<%@ Page Title="Edit property" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.ObjectControlProperty)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Edit property</h2>
    <form method="post" action="<%= Url.Action("Update", New With {.ObjectControlID = ViewData("ObjectControlID"), .ObjectControlPropertyID = Model.ID}) %>">
        <% Html.RenderPartial("_Fields", Model) %>
        <input type="submit" value="Save" />
    </form>
</asp:Content>
