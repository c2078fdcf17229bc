<%@ Page Title="Family NOA Templates" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family NOA Templates</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport isExcelExport*1:CSV") %>
</asp:Content>
