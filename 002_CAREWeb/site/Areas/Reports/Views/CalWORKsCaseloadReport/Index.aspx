<%@ Page Title="CalWORKs Caseload" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>CalWORKs Caseload</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID Year Month DataSource=1:Current|2:Archive IncludeChildrenOnLOA? LimitByChildTermDate? LimitByFamilyTermDate? RequireActiveSchedule? isExcelExport*1:CSV|2:Word") %>
    <% Html.RenderPartial("ReportCriteria", "DetailListing DivisionID Year Month DataSource=1:Current|2:Archive IncludeChildrenOnLOA? LimitByChildTermDate? LimitByFamilyTermDate? RequireActiveSchedule?") %>
    <h3>Header (division ID)</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "ModifyHeader"}, {"FormMethod", "get"}}) %>
</asp:Content>
