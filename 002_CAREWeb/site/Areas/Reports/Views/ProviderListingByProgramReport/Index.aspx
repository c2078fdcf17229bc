<%@ Page Title="Provider Listing by Program" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Listing by Program</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ProgramGroupID ProgramID StartDate StopDate isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
