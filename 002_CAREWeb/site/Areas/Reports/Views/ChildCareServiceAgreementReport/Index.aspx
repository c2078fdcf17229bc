<%@ Page Title="Child Care Service Agreement" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Child Care Service Agreement</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport isExcelExport*1:Excel") %>
</asp:Content>
