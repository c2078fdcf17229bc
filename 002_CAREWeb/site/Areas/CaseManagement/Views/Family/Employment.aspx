<%@ Page Title="Employment" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Employment</h3>
    <p><a href="<%= Url.Action("Add", "FamilyEmployment", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyEmployment", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
    <form data-call method="get" action="<%= Url.Action("ShowEmployerSearch", "Family", New With {.Area = "CaseManagement"}) %>"><input type="submit" value="Employer search" /></form>
</asp:Content>
