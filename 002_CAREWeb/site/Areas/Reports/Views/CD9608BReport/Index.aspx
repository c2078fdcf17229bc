<%@ Page Title="CD-9608B" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CD-9608B</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID SpecialistID StartDate StopDate isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
    <h3>Detail</h3>
    <% Html.RenderPartial("ReportCriteria", "DetailReport DivisionID SpecialistID StartDate StopDate isExcelExport*1:Excel") %>
    <h3>Header (division ID)</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "ModifyHeader"}, {"FormMethod", "get"}}) %>
</asp:Content>
