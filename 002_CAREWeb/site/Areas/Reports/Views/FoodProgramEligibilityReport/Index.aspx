<%@ Page Title="Food Program Eligibility" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Food Program Eligibility</h2>
    <% ' The Extended format cannot run without the month and year (its layout parses the month's first day).
       For Each format In {"1:Standard", "2:Extended"} %>
    <h3><%= format.Substring(2) %></h3>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ProviderID~0 ClassroomID~0 Year" & If(format(0) = "2"c, "! Month!", " Month") & " AgencyOwnedCenter=1:Agency_owned_centers|0:All ReportFormat=" & format & " SortBy=2:Child_ID|1:Child_name AgencyName_Report isExcelExport*1:Word|2:Excel") %>
    <% Next %>
    <h3>Header</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "ModifyHeader"}, {"FormMethod", "get"}}) %>
</asp:Content>
