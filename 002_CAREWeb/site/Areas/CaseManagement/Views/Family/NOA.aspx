<%@ Page Title="Notices of action" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Notices of action</h3>
    <p><a href="<%= Url.Action("Add", "FamilyNOA", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyNOA", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID, .format = 0}) %>
</asp:Content>
