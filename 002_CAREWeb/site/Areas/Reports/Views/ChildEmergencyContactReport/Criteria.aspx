<%@ Page Title="Child Emergency Contacts" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Child Emergency Contacts</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ChildID isExcelExport*1:Excel") %>
    <h3>Contact information</h3>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport_Info ChildID ContactHospital? Other? OtherReason Time isExcelExport*1:Excel") %>
</asp:Content>
