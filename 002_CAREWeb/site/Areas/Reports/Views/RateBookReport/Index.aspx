<%@ Page Title="Rate Book" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Rate Book</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport RateBookName_Criteria StartDate StopDate isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
