<%@ Page Title="Enrollment and Attendance Register" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Enrollment and Attendance Register</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID Month Year ProgramGroupID ProgramID ProviderID ClassroomID DataSource=1:Current|2:Archive ShowTotalPaymentsByDivision? ShowCriteria? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
