<%@ Page Title="Food Program Application" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Food Program Application</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport EffectiveDate DivisionID~0 ChildID~0 FamilyID~0 ProviderID~0 ClassroomID~0 ExcludeNoIncomeFamilies? CalledForm isExcelExport*1:Word|2:Excel") %>
    <h3>Header (division ID)</h3>
    <% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "ModifyHeader"}, {"FormMethod", "get"}}) %>
</asp:Content>
