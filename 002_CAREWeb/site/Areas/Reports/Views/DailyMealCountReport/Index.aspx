<%@ Page Title="Daily Meal Count" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Daily Meal Count</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID AgencyOwnedCenter=1:Agency-owned_centers|0:All_providers ProviderID ClassroomID StartDate StopDate isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
