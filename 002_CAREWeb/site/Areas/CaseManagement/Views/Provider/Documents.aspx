<%@ Page Title="Provider Documents" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<% Html.RenderAction("List", "ProviderDocument", New With {.parentId = Model.ID}) %>
</asp:Content>
