<%@ Page Title="CCB-18 Detail Listing" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CCB-18 Detail Listing</h2>
    <p>1 Children served, 2 Families served, 3 Children who started, 4 Children who left</p>
    <% Html.RenderPartial("ReportCriteria", "DisplayDetailReport DivisionID ProgramGroupID Year Month DetailCheck1? DetailCheck2? DetailCheck3? DetailCheck4? ischckShowCriteria? isExcelExport*2:Word") %>
</asp:Content>
