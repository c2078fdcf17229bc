<%@ Page Title="Family dashboard" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Dashboard</h3>
    <p>Total balance <%= ViewData("TotalBalance") %>; payment plan balance <%= ViewData("PPTotalBalance") %>; over 30 days <%= ViewData("OverDue30Days") %></p>
    <% For Each key In New String() {"Children", "ChildrenSchedule", "Eligibility", "Income", "NeedStatus", "Reminder", "Invoices"} %>
    <h4><%= key %></h4>
    <% If ViewData(key) IsNot Nothing Then Html.RenderPartial("_ResultRows", ViewData(key)) %>
    <% Next %>
    <% Html.RenderAction("Dashboard_School", "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>
    <% Html.RenderAction("Dashboard_Employment", "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>
    <% Html.RenderAction("Dashboard_NOA", "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>
</asp:Content>
