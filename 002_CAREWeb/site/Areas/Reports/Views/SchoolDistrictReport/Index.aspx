<%@ Page Title="School District" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>School District</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ID! >ExportReport:Export") %>
</asp:Content>
