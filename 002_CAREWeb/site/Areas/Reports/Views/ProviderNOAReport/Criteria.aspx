<%@ Page Title="Provider NOA" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider NOA</h2>
    <p>A certificate's notice, certificate or request for documentation (by its type; provider NOA format <%= Html.Encode(ViewData("PvNOAFormat")) %>).</p>
    <% Html.RenderPartial("ReportCriteria", "DisplayReportSingle CertificateID DivisionID~0 FamilyID~0 ChildID~0 ProviderID isExcelExport*1:Word|2:Excel") %>
</asp:Content>
