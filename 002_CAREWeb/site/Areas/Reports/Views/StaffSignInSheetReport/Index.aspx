<%@ Page Title="Staff Sign-In Sheet" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Staff Sign-In Sheet</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ProviderID ClassroomID StartDate StopDate isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
