<%@ Page Title="Provider children" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<% Html.RenderPartial("_ProviderChildren", ViewData("Children")) %>
</asp:Content>
