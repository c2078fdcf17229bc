<%@ Page Title="Provider Direct Deposit Notification" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Direct Deposit Notification</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ProviderID EFTNotificationNo StartDate StopDate isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
