<%@ Page Title="JavaScript library reference" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>JavaScript library reference</h2>
    <p><%= Html.ActionLink("Documentation", "Index") %></p>
</asp:Content>
