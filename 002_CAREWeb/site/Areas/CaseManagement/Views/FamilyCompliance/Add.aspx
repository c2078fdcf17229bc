<%@ Page Title="Add compliance" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add compliance</h2>
    <% Html.RenderAction("ShowComplianceAdd", New With {.familyID = ViewData("FamilyID")}) %>
    <h3>Add reminder</h3>
    <% Html.RenderAction("ShowReminderAdd", New With {.familyID = ViewData("FamilyID")}) %>
    <p><%= Html.ActionLink("Back to compliance", "Compliance", "Family", New With {.Area = "CaseManagement", .id = ViewData("FamilyID")}, Nothing) %></p>
</asp:Content>
