<%@ Page Title="SMS Utility" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>SMS Utility</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport StartDate StopDate UserID StatusID isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
    <h3>Exceptions</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "Criteria"}, {"FormMethod", "get"}}) %>
</asp:Content>
