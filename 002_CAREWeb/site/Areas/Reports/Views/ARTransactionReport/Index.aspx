<%@ Page Title="A/R Ledger Transactions" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>A/R Ledger Transactions</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport StartDate StopDate DivisionID~0 FamilyID TransactionTypeID ProgramGroupID ProgramID ProviderID SpecialistID GroupBy=0:Family|1:Program DataSource=1:Current|2:Archive Void? PortalPayment? QueueSubmissionStartDate QueueSubmissionStopDate PageBreakBetweenFamilies? ShowTotalPaymentsByProgram? isExcelExport*1:CSV|2:Word") %>
</asp:Content>
