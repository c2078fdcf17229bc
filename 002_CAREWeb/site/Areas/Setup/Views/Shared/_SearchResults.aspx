<%@ Page Title="Search" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- The rows that a setup screen's Search found, listed as its ListContent lists them. --%>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %>: search results</h2>
    <% Html.RenderPartial("ListContent", Model) %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
