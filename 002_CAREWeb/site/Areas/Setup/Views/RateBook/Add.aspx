<%@ Page Title="Add" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_RateForm") %>
</asp:Content>
