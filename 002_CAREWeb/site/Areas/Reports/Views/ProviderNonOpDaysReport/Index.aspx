<%@ Page Title="Provider Non-Operational Days" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Non-Operational Days</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ProviderID TypeID ClassroomID DivisionID~0 ProviderSpecialistID PaymentTechnicianID StartDate StopDate ProviderPageBreak? isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
