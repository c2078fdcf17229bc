<%@ Page Title="Payments into GEARS" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Payments into GEARS</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 StartDate StopDate BatchNumberFrom BatchNumberTo isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
