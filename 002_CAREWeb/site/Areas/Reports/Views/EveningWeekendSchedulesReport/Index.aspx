<%@ Page Title="Evening/Weekend Schedules" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Evening/Weekend Schedules</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID EffectiveDate SpecialistID ProgramID SortBy=1:Provider|2:Specialist|3:Family IncludeAllSchedules? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
