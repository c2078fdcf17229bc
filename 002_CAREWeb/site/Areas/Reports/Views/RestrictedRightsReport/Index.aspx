<%@ Page Title="Restricted Rights" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Restricted Rights</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport SearchID=0:All|1:Family|2:Provider FamilyID ProviderID UserID GroupID isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
</asp:Content>
