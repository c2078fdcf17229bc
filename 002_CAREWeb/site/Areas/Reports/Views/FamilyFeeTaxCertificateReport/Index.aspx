<%@ Page Title="Family Fee Tax Certificate" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Tax Certificate</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 FamilyID~0 StartDate StopDate FamilyTermShow=2:All|1:Terminated|0:Active FamilyTermFrom FamilyTermTo isExcelExport*1:CSV") %>
</asp:Content>
