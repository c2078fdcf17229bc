<%@ Page Title="Nine Data Elements" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Nine Data Elements</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport FamilyID EffectiveDate Excludefrom9600? isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
