<%@ Page Title="Family Contact Status" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Contact Status</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID FamilyID SpecialistID ReferralDateFrom ReferralDateTo GroupBy=0:No_grouping|1:Specialist|2:Division Summary? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
