<%@ Page Title="Compliance" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Compliance</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID SpecialistID ComplianceType=0:All|1:Family|2:Schedule|3:Provider ComplianceTaskID~0@UpdateComplainceTasks:tasks:ComplianceType:ComplianceTypeID CompletedStatus=0:All|1:Completed|2:Not_completed CompletionDateFrom CompletionDateTo DueDateFrom DueDateTo ServiceDateFrom ServiceDateTo SortBy=1:Name|2:Due_date isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
