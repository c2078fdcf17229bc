<%@ Page Title="Accrual Summary" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Accrual Summary</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 Year Month ProgramID isExcelExport*1:CSV|2:Word") %>
</asp:Content>
