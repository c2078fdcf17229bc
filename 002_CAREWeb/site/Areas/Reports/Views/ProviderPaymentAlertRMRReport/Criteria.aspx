<%@ Page Title="Provider Payment RMR Alerts" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Payment RMR Alerts</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ProviderID ChildID StartDate StopDate isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
