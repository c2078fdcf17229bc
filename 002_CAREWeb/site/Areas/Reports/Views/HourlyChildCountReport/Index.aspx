<%@ Page Title="Hourly Child Count" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Hourly Child Count</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ProviderID~0 ClassroomID~0 AgencyOwnedCenter=1:Agency_owned_centers|0:All StartDate StopDate ReportFormat=0:Detail|1:Summary SortBy=0:Child_name|1:Start_time isExcelExport*1:Word|2:Excel") %>
</asp:Content>
