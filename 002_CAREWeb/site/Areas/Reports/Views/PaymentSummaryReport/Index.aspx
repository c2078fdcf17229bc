<%@ Page Title="Payment Summary" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Payment Summary</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 StartDate StopDate DataSource=1:Current|2:Archive ProgramID isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
