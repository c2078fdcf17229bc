<%@ Page Title="Family Fee Activity Statement" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Activity Statement</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID FamilyID ProviderID SpecialistID ProgramGroupID ProgramID LimitToProgram=false:No|true:Yes StartDate StopDate PageBreakBetweenFamilies? ShowTotalPaymentsByProgram? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
