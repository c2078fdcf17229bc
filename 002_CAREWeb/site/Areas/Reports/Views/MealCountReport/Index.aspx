<%@ Page Title="Meal Count" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Meal Count</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 AgencyOwnedCenter=2:All|1:Agency_owned|0:Not_agency_owned ProviderID ClassroomID StartDate StopDate isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
