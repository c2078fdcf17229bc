<%@ Page Title="CDD-801B" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CDD-801B</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport FamilyID Month Year UseCDD801AHeader=false:No|true:Yes PopulateProviderPaymentData? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
