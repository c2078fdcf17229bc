<%@ Page Title="Add compliance" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add compliance</h2>
    <% If Request.HttpMethod = "POST" Then ' Create's answer when it fails: its Show* actions answer GET only %>
    <% ViewData("FamilyID") = ViewContext.RouteData.Values("familyID") %>
    <p>The compliance or its tasks could not be saved. <%= Html.ActionLink("Add", "Add") %></p>
    <% Else %>
    <% Html.RenderAction("ShowComplianceAdd", New With {.familyID = ViewData("FamilyID")}) %>
    <h3>Add reminder</h3>
    <% Html.RenderAction("ShowReminderAdd", New With {.familyID = ViewData("FamilyID")}) %>
    <% End If %>
    <p><%= Html.ActionLink("Back to compliance", "Compliance", "Family", New With {.Area = "CaseManagement", .id = ViewData("FamilyID")}, Nothing) %></p>
</asp:Content>
