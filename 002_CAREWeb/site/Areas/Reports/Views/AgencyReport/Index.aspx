<%@ Page Title="Agency Report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Agency Report</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport") %>
</asp:Content>
