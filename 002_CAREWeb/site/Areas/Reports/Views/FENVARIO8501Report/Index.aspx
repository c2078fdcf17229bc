<%@ Page Title="FENVARIO 8501" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>FENVARIO 8501</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID StartDate StopDate AgencyOwnedCenter=1:Agency_owned_centers|0:All ProgramGroupID~0 ProgramID~0 ProviderID~0 ClassroomID~0 DataSource=0:Enrollment|1:Attendance " & If(ViewData("LockFamilySecurityObj") Is Nothing OrElse ViewData("LockFamilySecurityObj").CanView, "LockFields? ", "") & "isExcelExport*1:Excel|2:Excel_data") %>
    <h3>Detail listing, header and accounting</h3>
    <% Html.RenderPartial("ReportCriteria", "Detail DivisionID StartDate StopDate AgencyOwnedCenter=1:Agency_owned_centers|0:All ProgramGroupID~0 ProgramID~0 ProviderID~0 ClassroomID~0 DataSource=0:Enrollment|1:Attendance") %>
    <% Html.RenderPartial("ReportCriteria", "ModifyHeader id! ProgramGroupID~0") %>
    <% Html.RenderPartial("ReportCriteria", "AccountingEntry DivisionID StartDate StopDate ProgramGroupID~0") %>
</asp:Content>
