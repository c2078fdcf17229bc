<%@ Page Title="Document" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.ProviderDocument)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider document</h2>
    <% Html.RenderPartial("_DocumentForm", Model) %>
</asp:Content>
