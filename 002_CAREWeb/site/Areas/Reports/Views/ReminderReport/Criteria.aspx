<%@ Page Title="Reminder" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Reminder</h2>
    <%-- The family's reminder screen posts to DisplayReport_ReminderForm, the provider's (CalledForm "Provider") to DisplayReport_ReminderProvider. --%>
    <% Html.RenderPartial("ReportCriteria", If(String.Equals(CStr(ViewData("CalledForm")), "Provider", StringComparison.OrdinalIgnoreCase), "DisplayReport_ReminderProvider SpecialistID", "DisplayReport_ReminderForm") & " ID StartDate StopDate ReminderType=0:All|1:Reminders|2:Compliance ExcludeCompletedReminderCompliance?") %>
</asp:Content>
