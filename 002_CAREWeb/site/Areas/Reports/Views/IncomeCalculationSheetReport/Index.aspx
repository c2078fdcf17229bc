<%@ Page Title="Family Income Calculation Sheet" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Income Calculation Sheet</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport IncomeFeeID isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
