<%@ Page Title="Waived Fee" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Waived Fee</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID ProgramGroupID StartDate StopDate ShowCriteria? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
