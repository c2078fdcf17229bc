<%@ Page Title="Subsidized Provider (AB378)" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Subsidized Provider (AB378)</h2>
    <% For Each action In {"DisplayReport", "Export"} %>
    <h3><%= action %></h3>
    <% Html.RenderPartial("ReportCriteria", action & " DivisionID" & If(action = "Export", "!", "") & " ProgramGroupID ProgramID VoucherDateFrom VoucherDateTo ProviderTypeIDs@RequeryProviderTypes:pvType:ExcludeLicensedProvider:ExcludeLicensed:ProviderTypes DataSource=1:Current|2:Archive ExcludeLicensedProvider=true:Yes|false:No ExcludeMailingAddress? DisplayDirectorName? " &
                              If(action = "Export", "Export~1", "ShowCriteria? isExcelExport*1:Excel_landscape|2:Excel_portrait")) %>
    <% Next %>
    <h3>Header (division ID)</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "ModifyHeader"}, {"FormMethod", "get"}}) %>
</asp:Content>
