<%@ Page Title="Audit Log" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Audit Log</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport StartDate StopDate AuditLogCategoryID AuditLogItemID@RequeryAuditItem:auditItems:AuditLogCategoryID:CategoryID AuditLogActionID UserID DivisionID FamilyID ChildID ProviderID ScheduleID isExcelExport*1:CSV|2:Word") %>
</asp:Content>
