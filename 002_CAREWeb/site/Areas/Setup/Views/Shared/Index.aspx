<%@ Page Title="Setup" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- A setup screen: its name (SetupItemDisplay), an Add link and its list, rendered in place. --%>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %></h2>
    <p><a href="<%= Url.Action("Add") %>">Add <%= Html.Encode(ViewData("SetupItemDisplay")) %></a></p>
    <% Html.RenderAction("ListContent") %>
</asp:Content>
