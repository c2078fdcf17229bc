<%@ Page Title="Family TANF" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family TANF</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 isExcelExport*1:Word|2:Excel") %>
</asp:Content>
