<%@ Page Title="Voided Payment" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Voided Payment</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID DataSource=1:Current|2:Archive StartDate StopDate isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
