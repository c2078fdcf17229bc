<%@ Page Title="Waived Delinquent Fee" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Waived Delinquent Fee</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID FamilyID ChildID ProviderID StartDate StopDate WaivedDelinquentFee=0:All|1:Waived|2:Delinquent isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
