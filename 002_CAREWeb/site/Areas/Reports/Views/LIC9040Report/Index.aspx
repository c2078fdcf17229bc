<%@ Page Title="Child Care Facility Roster" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Child Care Facility Roster</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ProviderID AgencyOwnedCenter=2:All|1:Agency_owned|0:Not_agency_owned StartDate StopDate isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
