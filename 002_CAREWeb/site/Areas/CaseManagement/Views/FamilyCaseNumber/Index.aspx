<%@ Page Title="Case numbers" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Case numbers</h2>
    <% Html.RenderAction("ListContent", New With {.parentId = Request("parentId")}) %>
</asp:Content>
