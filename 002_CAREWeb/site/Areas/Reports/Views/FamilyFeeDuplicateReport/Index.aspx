<%@ Page Title="Family Fee Duplicate Submissions" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Duplicate Submissions</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayFamilyFeeDuplicateReport DivisionID FamilyID ChildID ProviderID SpecialistID ProgramID StartDate StopDate PreviouslyBilled=2:All|1:Billed|0:Not_billed isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
