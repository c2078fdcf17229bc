<%@ Page Title="Food Program Snack" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Food Program Snack</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ProviderID~0 ClassroomID~0 AgencyOwnedCenter=1:Agency_owned_centers|0:All StartDate StopDate SortBy=0:Name|1:Classroom isExcelExport*1:Word|2:Excel") %>
</asp:Content>
