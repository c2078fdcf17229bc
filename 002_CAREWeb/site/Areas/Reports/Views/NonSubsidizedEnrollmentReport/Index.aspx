<%@ Page Title="Non-Subsidized Enrollment" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Non-Subsidized Enrollment</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport FamilyID EffectiveDate isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
