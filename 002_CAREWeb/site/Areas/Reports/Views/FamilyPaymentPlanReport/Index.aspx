<%@ Page Title="Family Payment Plan" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Payment Plan</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ID") %>
</asp:Content>
