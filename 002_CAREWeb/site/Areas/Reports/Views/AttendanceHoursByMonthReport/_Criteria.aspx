<%@ Page Title="Attendance Hours by Month" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Attendance Hours by Month</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport StartDate StopDate ScheduleTypeID SortGroupBy=1:Family|2:Child|3:Provider|4:Program CallerForm~" & TempData("CallerForm") & " CallerFormID~" & TempData("CallerFormID") & " isExcelExport*1:CSV|2:Word") %>
</asp:Content>
