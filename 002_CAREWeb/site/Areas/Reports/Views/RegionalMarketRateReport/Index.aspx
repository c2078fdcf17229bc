<%@ Page Title="Regional Market Rate" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Regional Market Rate</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport RMREffectiveDate RMRDescription ProviderTypeID AgeBracketID CareTimeID RateTypeID isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
