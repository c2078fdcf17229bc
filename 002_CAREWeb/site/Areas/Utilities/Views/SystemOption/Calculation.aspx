<%@ Page Title="System options" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_Options", New String() {"Calculation", "ProjectionStart", "ProjectionStop", "SiblingDiscountPercentage", "DailyMultiplier", "WeeklyMultiplier", "BiweeklyMultiplier", "SemiMonthlyMultiplier", "MonthlyMultiplier", "BimonthlyMultiplier", "AnnuallyMultiplier", "EnableMOTCalculation", "HourlyMultiplier"}) %>
</asp:Content>
