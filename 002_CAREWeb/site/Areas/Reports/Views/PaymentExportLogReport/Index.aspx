<%@ Page Title="Payment Export Log" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Payment Export Log</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 StartDate StopDate DataSource=1:Current|2:Archive isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
