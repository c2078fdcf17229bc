<%@ Page Title="Certificate Status" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Certificate Status</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID StartDate StopDate CertificateStatusID isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
