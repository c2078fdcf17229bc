<%@ Page Title="Status Note" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Status Note</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ReportFormat=1:Family|2:Child|3:Provider|4:Roster_by_status StatusIDs@ReturnStatusList:statusList:ReportFormat:statusCategory:FamilyStatus RedFlag=2:Include|0:Exclude|1:Only DivisionID SpecialistIDs SortBySpecialist? FamilyID ChildID ProviderID StartDate StopDate SortBy=1:Name|2:Date HighlightRedFlag? isExcelExport*1:Excel_landscape|2:Excel_portrait >ExportDisplayReport:Export") %>
</asp:Content>
