<%@ Page Title="8501 queue" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>8501 queue</h2>
    <% Html.RenderAction("ListContent", New With {.parentId = Request("parentId")}) %>
</asp:Content>
