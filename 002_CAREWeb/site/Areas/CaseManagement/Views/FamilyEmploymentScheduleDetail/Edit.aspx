<%@ Page Title="Employment schedule" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Employment schedule</h2>
    <% Html.RenderPartial("_FamilyScheduleLine", Model) %>
</asp:Content>
