<%@ Page Title="Scanned documents" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Scanned documents</h3>
    <p><a href="<%= Url.Action("Add", "FamilyLaserficheDocument", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyLaserficheDocument", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
    <form method="get" action="<%= Url.Action("ListBySearchQuery", "FamilyLaserficheDocument", New With {.Area = "CaseManagement"}) %>"><%= Html.Hidden("parentId", Model.ID) %>
        <label>Date <input type="text" name="query" /></label> <label>Category <input type="text" name="query" /></label> <label>Description <input type="text" name="query" /></label> <input type="submit" value="Search documents" /></form>
</asp:Content>
