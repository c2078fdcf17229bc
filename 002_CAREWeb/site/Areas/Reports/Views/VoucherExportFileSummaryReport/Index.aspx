<%@ Page Title="Voucher Export File Summary" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Voucher Export File Summary</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID StartDate StopDate isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
