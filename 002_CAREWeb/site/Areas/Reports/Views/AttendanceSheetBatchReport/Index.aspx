<%@ Page Title="Attendance Sheet Batches" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Attendance Sheet Batches</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport TimeSheetControlNumber DivisionID~0 UserID StartDate StopDate isExcelExport*1:CSV|2:Word") %>
</asp:Content>
