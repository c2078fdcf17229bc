<%@ Page Title="Provider PaymentAlert" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<% Html.RenderAction("List", "ProviderPaymentAlert", New With {.parentId = Model.ID}) %>
<% Html.RenderAction("List", "ProviderPaymentRMRAlert", New With {.parentId = Model.ID}) %>
</asp:Content>
