<%@ Page Title="Provider PaymentAlert" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<p><a href="<%= Url.Action("Add", "ProviderPaymentAlert", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ProviderPaymentAlert", New With {.parentId = Model.ID}) %>
<p><a href="<%= Url.Action("Add", "ProviderPaymentRMRAlert", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ProviderPaymentRMRAlert", New With {.parentId = Model.ID}) %>
</asp:Content>
