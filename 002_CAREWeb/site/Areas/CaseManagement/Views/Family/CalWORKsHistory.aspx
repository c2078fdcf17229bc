<%@ Page Title="CalWORKs history" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>CalWORKs history</h3>
    <p><a href="<%= Url.Action("Add", "FamilyCalWORKsHistory", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyCalWORKsHistory", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
</asp:Content>
