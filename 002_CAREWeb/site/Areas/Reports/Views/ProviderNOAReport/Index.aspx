<%@ Page Title="Provider NOA" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2><%= Html.Encode(ViewData("ReportDisplayName")) %></h2>
    <p>Provider NOA format <%= Html.Encode(ViewData("PvNOAFormat")) %>. Notices in bulk (a certificate each, saved):</p>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport EffectiveDate DivisionID~0 FamilyID~0 ChildID~0 ProviderID_Criteria~0 ReportFormat=0:Notice_of_action|1:Termination Address=1:Main|2:Mailing IncludeAllChildren? Amendment? isExcelExport*1:Word|2:Excel") %>
    <p><%= Html.ActionLink("One certificate's notice", "Criteria") %></p>
</asp:Content>
