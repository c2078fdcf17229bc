<%@ Page Title="Rate Type Exception" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Rate Type Exception</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID EffectiveDate SpecialistID ProgramID SortBy=1:Provider|2:Specialist|3:Family Hourly? Daily? Weekly? Monthly? isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
