<%@ Page Title="Attendance Sheets" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Attendance Sheets</h2>
    <p>Format: <%= Html.Encode(ViewData("FormatString")) %></p>
    <% Dim fields = " StartDate StopDate DivisionID~0 ProviderID ProviderAPID ProviderNameFrom ProviderNameTo ClassroomID ProviderTypeID FamilyID FamilyNameFrom FamilyNameTo ChildID ChildNameFrom ChildNameTo ScheduleID ProgramID ProgramGroupID ProgramGroupFormat^SetFormatFromProgramGroup:format:ProgramGroupID SpecialistID ProviderSpecialistID PaymentTechnician AttendanceSheetIDFrom AttendanceSheetIDTo SortBy=1:Family|2:Provider Premium=2:All|1:Premium|0:Not_premium Variable=2:All|1:Variable|0:Not_variable AgencyOwnedCenter=2:All|1:Agency_owned|0:Not_agency_owned MultipleSites=2:All|1:Multiple_sites|0:One_site Agency~1 Paperless=2:All|1:Paperless|0:Paper ProviderAddress=1:Main|2:Mailing FamilyAddress=1:Main|2:Mailing LimitByCertificationDates? LimitByChildTerminationDate? LimitByFamilyTerminationDate? Reprint? IncludePreviouslyPrintedAttendanceSheets? PrintBlank? LogJob? GenerateHistory? SpecialistBased? PrintSlipSheet? Export? DueDate~" & ViewData("DueDateBySysOptn") & "^GetDueDate:dueDate:StopDate" & If(CStr(ViewData("FormatString")) = "TALREVAN", " TALREVANFormat", "") %>
    <% ' History is generated only by a user with the right to it.
       If ViewData("GenIDStatSecurityObj") IsNot Nothing AndAlso Not ViewData("GenIDStatSecurityObj").CanView Then fields = fields.Replace(" GenerateHistory?", "") %>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport" & fields) %>
    <h3>Count by provider</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "CountByProvider"}, {"FormMethod", "get"}}) %>
    <% Html.RenderPartial("ReportCriteria", "PrintCountByProviderReport" & fields) %>
</asp:Content>
