<%@ Page Title="Payment plans" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Payment plans</h3>
    <p><a href="<%= Url.Action("Add", "FamilyPaymentPlan", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyPaymentPlan", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
</asp:Content>
