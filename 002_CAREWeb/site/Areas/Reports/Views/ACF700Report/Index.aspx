<%@ Page Title="ACF-700 Report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>ACF-700 Report</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID StartDate StopDate isExcelExport*1:CSV|2:Word") %>
</asp:Content>
