<%@ Page Title="Year-to-Date Accrual" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Year-to-Date Accrual</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID ProgramID Month Year isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
