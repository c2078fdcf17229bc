<%@ Page Title="Provider Log Notes" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Log Notes</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ProviderID StartDate StopDate isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
