<%@ Page Title="Income and fees" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Income and fees</h3>
    <p><a href="<%= Url.Action("Add", "FamilyIncomeFeeHistory", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyIncomeFeeHistory", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
</asp:Content>
