<%@ Page Title="Security Object Comparison" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Security Object Comparison</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ObjectID%SecurityObject ComparisonObjectID%SecurityObject isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
