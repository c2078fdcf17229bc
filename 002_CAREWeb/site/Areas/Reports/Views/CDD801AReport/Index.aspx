<%@ Page Title="CDD-801A" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CDD-801A</h2>
    <% Dim criteria = " DivisionID ProgramGroupID Month Year DataSource=1:Current|2:Archive ExcludePrivateFamilies=false:No|true:Yes" %>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport" & criteria & " isExcelExport*1:Excel_landscape|2:Excel_portrait") %>
    <h3>Export</h3>
    <% Html.RenderPartial("ReportCriteria", "Export" & criteria & " FileName~801AExport.txt^GetFileName:fileName:Year") %>
    <h3>Header (division ID)</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "ModifyHeader"}, {"FormMethod", "get"}}) %>
</asp:Content>
