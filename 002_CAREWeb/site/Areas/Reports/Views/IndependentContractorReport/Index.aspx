<%@ Page Title="Independent Contractors" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Independent Contractors</h2>
    <% Dim fields = " DivisionID~0 ProviderTypeIDs%ProviderType ProviderClassificationID MinimumPaymentAmount StartDate StopDate Exported=2:All|1:Reported|0:Not_reported DataSource=1:Current|2:Archive ExcludeGarnishments?" %>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport" & fields & " ReportDate isExcelExport*1:CSV|2:Excel") %>
    <h3>Text export</h3>
    <% Html.RenderPartial("ReportCriteria", "Export" & fields) %>
</asp:Content>
