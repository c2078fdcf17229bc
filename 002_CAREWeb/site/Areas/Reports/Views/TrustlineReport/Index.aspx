<%@ Page Title="Trustline" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Trustline</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ReportFormat=1:Receipt|2:Reply|3:Reopened|4:Returned|5:Result_status EffectiveDate DaysPastDue StartDate StopDate TrustlineResultID ProviderInactive=0:Active|1:All|2:Inactive isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
