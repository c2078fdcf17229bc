<%@ Page Title="Group Rights" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Group Rights</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport SecurityGroup~0 ShowUsers? ActiveInactive=0:All|1:Active|2:Inactive isExcelExport*1:CSV") %>
</asp:Content>
