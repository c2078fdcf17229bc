<%@ Page Title="Roster" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Roster</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ReportFormat=0:Roster|1:Child_listing|2:Family_directory|3:Enrollment_listing|4:MimeNo|5:FENRONOR|6:FENRONOR_2|7:By_grade_level DivisionID ProviderID ClassroomID AgencyOwnedCenter=0:All|1:Agency_owned|2:Not_agency_owned ProgramGroupID ProgramID GradeLevelID StartDate StopDate SortBy=1:Child_name|2:Birth_date BlankLines? isExcelExport*1:Excel_landscape|2:Excel_portrait >ExportReport:Export") %>
</asp:Content>
