<%@ Page Title="CCB-18 Report" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CCB-18 Report</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID ProgramGroupID Year! Month! CountyName Version DateSubmitted isExcelExport*1:CSV|2:Word") %>
    <% Html.RenderPartial("ReportCriteria", "DetailListing DivisionID ProgramGroupID Year! Month!") %>
    <h3>Header (division ID)</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "ModifyHeader"}, {"FormMethod", "get"}}) %>
</asp:Content>
