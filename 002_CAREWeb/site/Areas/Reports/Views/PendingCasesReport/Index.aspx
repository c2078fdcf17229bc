<%@ Page Title="Pending Cases" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Pending Cases</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 FamilyID SpecialistID StatusCode~98 ApplicationStatus=0:All|1:Pending|2:Completed StartDate StopDate PendingDaysHighlight~25 isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
