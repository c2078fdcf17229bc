<%@ Page Title="Document" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.FamilyDocument)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Document</h2>
    <% Html.RenderPartial("_DocumentForm", Model) %>
    <p><%= Html.ActionLink("Back to the documents", "Documents", "Family", New With {.id = ViewData("FamilyID")}, Nothing) %></p>
</asp:Content>
