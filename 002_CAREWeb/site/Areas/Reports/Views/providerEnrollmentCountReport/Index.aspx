<%@ Page Title="Provider Enrollment Count" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Enrollment Count</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ProviderID ClassroomID ProgramGroupID ProgramID Year! Month! isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
