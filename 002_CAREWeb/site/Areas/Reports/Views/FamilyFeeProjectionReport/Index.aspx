<%@ Page Title="Family Fee Projection" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Projection</h2>
    <p>Programs (ProgramIDs, a comma list): <% For Each p In CType(ViewData("Programs"), Dictionary(Of String, String)) %><%= p.Key %> <%= Html.Encode(p.Value) %>; <% Next %></p>
    <% If ViewData("FamilyFeeProjectionProcessSecurityObject") Is Nothing OrElse ViewData("FamilyFeeProjectionProcessSecurityObject").CanView Then %>
    <h3>Process the projection</h3>
    <% Html.RenderPartial("ReportCriteria", "ProcessProjection() StartDate StopDate DivisionID~0 FamilyID~0 ChildID~0 ProgramIDs ProgramGroupID~0 ProviderID~0 SpecialistID~0 WaivedFee?") %>
    <% End If %>
    <p><%= Html.ActionLink("Projection status", "Status") %></p>
    <h3>Report</h3>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport StartDate StopDate DivisionID~0 FamilyID~0 ChildID~0 ProgramIDs ProgramGroupID~0 ProviderID~0 SpecialistID~0 WaivedFee? IncludeAdjustment? isExcelExport*1:Word|2:Excel") %>
</asp:Content>
