<%@ Page Title="Provider Request for Documentation" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Request for Documentation</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ID! isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
