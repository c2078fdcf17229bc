<%@ Page Title="Preview Report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Preview Report</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ReportName") %>
</asp:Content>
