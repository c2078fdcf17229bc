<%@ Page Title="CD-9400 Report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CD-9400 Report</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID Year Month AgencyOwnedCenter=0:All|1:Agency_owned|2:Not_agency_owned ProgramGroupID ProgramID ProviderID ClassroomID DataSource=1:Current|2:Archive DaysOfAttendanceTotal? isExcelExport*1:CSV|2:Word") %>
    <h3>Header (division ID)</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "ModifyHeader"}, {"FormMethod", "get"}}) %>
</asp:Content>
