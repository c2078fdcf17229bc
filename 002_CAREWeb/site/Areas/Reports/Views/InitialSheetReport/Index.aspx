<%@ Page Title="Initial Sheet" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Initial Sheet</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ProviderID AgencyOwnedCenter=2:All|1:Agency_owned|0:Not_agency_owned ClassroomID StartDate StopDate SortChild=0:Child|1:Parent isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
