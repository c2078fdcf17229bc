<%@ Page Title="Schedule Dashboard" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<p>Weekly hours: regular <%= ViewData("WeeklyHoursRegular") %> (evening/weekend <%= ViewData("EveningWeekendPercentageRegular") %>), vacation <%= ViewData("WeeklyHoursVacation") %> (evening/weekend <%= ViewData("EveningWeekendPercentageVacation") %>)</p>
<p>Start <%= ViewData("StartDate") %>, stop <%= ViewData("StopDate") %>; invoices <%= ViewData("Count") %></p>
</asp:Content>
