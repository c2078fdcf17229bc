<%@ Page Title="SMS Exceptions" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>SMS Exceptions</h2>
    <p><%= Html.Encode(ViewData("PhoneNumbers")) %></p>
    <% Html.RenderPartial("ReportCriteria", "DisplayExceptionReport StartDate StopDate UserID StatusID isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
