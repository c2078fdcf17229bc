<%@ Page Title="Fixed Payment Summary" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Fixed Payment Summary</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport Year Month ProgramGroupID~0 ProgramID~0 isExcelExport*1:CSV") %>
</asp:Content>
