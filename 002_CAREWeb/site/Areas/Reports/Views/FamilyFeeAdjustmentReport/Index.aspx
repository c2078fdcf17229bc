<%@ Page Title="Family Fee Adjustments" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Adjustments</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID FamilyID ChildID ProviderID SpecialistID ProgramGroupID ProgramID StartDate StopDate Variable=2:All|1:Variable|0:Fixed TransactionDate") %>
</asp:Content>
