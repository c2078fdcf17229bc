<%@ Page Title="Immunization Report (Center-Based)" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Immunization Report (Center-Based)</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport_CenterBased ProviderID StartDate StopDate isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
