<%@ Page Title="Sign-In Sheet" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Sign-In Sheet</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID ProviderID ClassroomID AgencyOwnedCenter=0:All|1:Agency_owned|2:Not_agency_owned StartDate StopDate SortBy=1:Child_name|2:Birth_date ReportFormat~" & ViewData("ReportFormatOption") & " HideWeekendDays? ShowAbsenceTypeLegend? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
