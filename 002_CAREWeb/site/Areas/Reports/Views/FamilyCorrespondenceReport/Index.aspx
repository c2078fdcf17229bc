<%@ Page Title="Family Correspondence" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Correspondence</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport FamilyID StartDate StopDate isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
