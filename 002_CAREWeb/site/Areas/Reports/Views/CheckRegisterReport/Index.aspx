<%@ Page Title="Check Register" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Check Register</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID ProviderID ProgramID BankAccountID CheckDateFrom CheckDateTo DatePrintedFrom DatePrintedTo CheckNumberFrom CheckNumberTo CheckType=2:All|0:Checks|1:Direct_deposits Void=2:All|1:Void|0:Not_void Reconciled=2:All|1:Reconciled|0:Not_reconciled PrintDetail? DataSource=1:Current|2:Archive isExcelExport*1:Excel") %>
    <h3>Export</h3>
    <% Html.RenderPartial("ReportCriteria", "Export DivisionID ProviderID ProgramID BankAccountID CheckDateFrom CheckDateTo DatePrintedFrom DatePrintedTo CheckNumberFrom CheckNumberTo CheckType=2:All|0:Checks|1:Direct_deposits Void=2:All|1:Void|0:Not_void Reconciled=2:All|1:Reconciled|0:Not_reconciled PrintDetail? DataSource=1:Current|2:Archive") %>
</asp:Content>
