<%@ Page Title="Child Absences" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Child Absences</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID SpecialistID AbsenceTypeID ProgramGroupID StartDate StopDate AbsenceNumberFrom AbsenceNumberTo TerminationStatus=2:All|0:Active|1:Terminated EffectiveDate SortBy=1:Child|2:Parent|3:Specialist ShowCriteria? ShowTotal? isExcelExport*1:Excel_landscape|2:Excel_portrait >ExportDisplayReport:Export") %>
</asp:Content>
