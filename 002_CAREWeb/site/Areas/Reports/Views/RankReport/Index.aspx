<%@ Page Title="Rank" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Rank</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID ProviderID ClassroomID FamilyID ChildID ProgramGroupID ProgramID Income FamilySize ChildAgeFrom ChildAgeTo RankStart RankStop StartDate StopDate isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
