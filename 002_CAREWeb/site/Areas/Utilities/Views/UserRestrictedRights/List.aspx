<%@ Page Title="Restricted rights" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Restricted rights</h2>
    <% Dim userID = CStr(If(ViewData("UserID"), ""))
       If userID = "" OrElse userID = "0" Then userID = If(Request("UserID"), Request("parentId")) %>
    <p><%= Html.ActionLink("Add", "RightsAdd", New With {.UserID = userID}) %></p>
    <% Html.RenderAction("RightsListContent", New With {.UserID = userID}) %>
</asp:Content>
