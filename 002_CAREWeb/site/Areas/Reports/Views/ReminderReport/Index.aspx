<%@ Page Title="Reminder" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Reminder</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ReportFormat=1:Family|2:Provider DivisionID SpecialistID FamilyID ProviderID StartDate StopDate ReminderType=0:All|1:Reminders|2:Compliance ExcludeCompletedReminderCompliance? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
