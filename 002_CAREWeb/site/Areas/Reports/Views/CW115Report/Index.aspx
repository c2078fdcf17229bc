<%@ Page Title="CW-115" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CW-115</h2>
    <% Dim criteria = " DivisionID StartDate StopDate DataSource=1:Current|2:Archive ControlNumberCurrentPeriodFrom ControlNumberCurrentPeriodTo ControlNumberPriorPeriodFrom ControlNumberPriorPeriodTo TwoParent? ReportVersion=3:July_2015|2:January_2003|1:Original InitialRevised=1:Initial|2:Revised" %>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport" & criteria & " isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
    <h3>Detail listing</h3>
    <% Html.RenderPartial("ReportCriteria", "DetailListing" & criteria) %>
    <h3>Header (division ID)</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "ModifyHeader"}, {"FormMethod", "get"}}) %>
</asp:Content>
