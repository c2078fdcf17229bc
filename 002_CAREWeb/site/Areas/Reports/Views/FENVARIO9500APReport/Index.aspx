<%@ Page Title="FENVARIO 9500 AP" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>FENVARIO 9500 AP</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID Month Year DataSource=1:Current|2:Archive UseIssueDate? isExcelExport*1:Excel|2:Excel_data") %>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "AccountingEntry"}, {"FormMethod", "get"}}) %>
</asp:Content>
