<%@ Page Title="Family Recertification" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Recertification</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 SpecialistID~0 ProgramGroupID~0 ProviderID~0 StartDate StopDate SortBy=1:Family_name|2:Certification_stop_date|3:Provider FamilyTerminationStatus=0:Active|1:Terminated|2:All ChildTerminationStatus=0:Active|1:Terminated|2:All AgencyOwnedCenter=2:All|1:Agency_owned|0:Not_agency_owned Language=2:All|1:Spanish|0:English RequireActiveSchedule? ShowChildren? ShowSchedules? ShowCriteria? ShowPrimarySpecialist~1 isExcelExport*1:CSV") %>
</asp:Content>
