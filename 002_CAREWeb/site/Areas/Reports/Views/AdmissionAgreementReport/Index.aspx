<%@ Page Title="Admission Agreement" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Admission Agreement</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport ScheduleID ReportFormat=1:State_Preschool|2:Superstar|3:Cymeto isExcelExport*1:CSV|2:Word") %>
</asp:Content>
