<%@ Page Title="Rate Book" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- Rate books: search, add and list the books; open a book's details (RateBookDetailList) or start a new
         detail (NewDetail) for a description (Description: the descriptions that the controller lists). --%>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %></h2>
    <p><a href="<%= Url.Action("Add") %>">Add <%= Html.Encode(ViewData("SetupItemDisplay")) %></a></p>
    <% Html.RenderPartial("_Search") %>
    <% Html.RenderAction("ListContent") %>
    <h3>Descriptions</h3>
    <ul><% For Each d In ViewData("Description") %><li><%= d.RateBookDetailDescriptionID %>: <%= Html.Encode(d.RateBookDetailDescription.Name) %></li><% Next %></ul>
    <% ViewData("FormMethod") = "get" %>
    <% ViewData("FormAction") = "RateBookDetailList" : Html.RenderPartial("_ActionForm") %>
    <% ViewData("FormAction") = "NewDetail" : Html.RenderPartial("_ActionForm") %>
</asp:Content>
