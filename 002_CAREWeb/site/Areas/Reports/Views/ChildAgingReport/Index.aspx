<%@ Page Title="Child Aging" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Child Aging</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID ProgramGroupID ProgramID SpecialistID ProviderID ChildAge StartDate StopDate FamilyTerminationStatus=2:All|0:Active|1:Terminated FamilyTerminationEffectiveDate ChildTerminationStatus=2:All|0:Active|1:Terminated ChildTerminationEffectiveDate isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
