<%@ Page Title="Bank Account Report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Bank Account Report</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport isExcelExport*1:CSV|2:Text") %>
</asp:Content>
