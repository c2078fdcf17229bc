<%@ Page Title="Immunization Record" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Immunization Record</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ChildID EffectiveDate ProgramGroupID ProgramID isExcelExport*1:CSV|2:Excel") %>
    <p><%= Html.ActionLink("Center-based report", "CenterBasedCriteria") %></p>
</asp:Content>
