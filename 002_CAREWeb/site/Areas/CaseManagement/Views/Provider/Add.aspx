<%@ Page Title="New provider" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<h2>New provider</h2>
<form method="post" action="<%= Url.Action("Create", "Provider") %>">
    <% Html.RenderPartial("_ProviderFields", Model) %>
    <input type="submit" value="Save" />
</form>
</asp:Content>
