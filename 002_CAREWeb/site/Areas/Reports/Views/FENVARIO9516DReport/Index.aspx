<%@ Page Title="FENVARIO 9516D" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>FENVARIO 9516D</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DataSource=1:Current|0:Archive DivisionID~0 StartDate StopDate ProgramGroupID~0 ProgramID~0 ProviderID~0 AgencyOwnedCenter=1:Agency_owned_centers|0:All isExcelExport*1:Word|2:Excel") %>
    <h3>Header (division ID)</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "ModifyHeader"}, {"FormMethod", "get"}}) %>
</asp:Content>
