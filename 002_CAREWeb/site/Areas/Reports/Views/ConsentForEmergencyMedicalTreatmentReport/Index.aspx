<%@ Page Title="Consent for Emergency Medical Treatment" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Consent for Emergency Medical Treatment</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID AgencyOwnedCenter=0:All_providers|1:Agency-owned_centers FamilyID ChildID ProviderID ScheduleDateFrom ScheduleDateTo isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
