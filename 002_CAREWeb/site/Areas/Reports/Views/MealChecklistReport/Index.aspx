<%@ Page Title="Meal Checklist" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Meal Checklist</h2>
    <% Html.RenderPartial("ReportCriteria", "DisplayReport DivisionID~0 ProviderID ClassroomID SpecialistID Year Month MealType=Breakfast:Breakfast|Lunch:Lunch|Snack:Snack|Dinner:Dinner HideEligibility? isExcelExport*1:CSV|2:Excel") %>
</asp:Content>
