<%@ Page Title="Error" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Error</h2>
    <% Dim info = TryCast(Model, System.Web.Mvc.HandleErrorInfo) %>
    <% If info IsNot Nothing Then %>
    <p><%= Html.Encode(Session("SYSTEM_FAILURE_NOTICE")) %></p>
    <p>Error detail: <%= Html.Encode(info.Exception.Message) %></p>
    <% End If %>
</asp:Content>
