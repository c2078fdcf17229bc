<%@ Page Title="Schedule Enrollment" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<p>Weekly hours: regular <%= ViewData("WeeklyHoursRegular") %> (evening/weekend <%= ViewData("EveningWeekendPercentageRegular") %>), vacation <%= ViewData("WeeklyHoursVacation") %> (evening/weekend <%= ViewData("EveningWeekendPercentageVacation") %>)</p>
<p>Certification notes: <%= Html.Encode(ViewData("CertificationNoteRegular")) %> / <%= Html.Encode(ViewData("CertificationNoteVacation")) %></p>
<% Html.RenderAction("List", "ScheduleEnrollment", New With {.parentId = Model.ID, .ScheduleDetailView = If(ViewData("ScheduleDetailView"), 0), .paymentTypeCode = "01"}) %>
</asp:Content>
