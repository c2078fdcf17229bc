<%@ Page Title="Need status" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Need status</h3>
    <p><a href="<%= Url.Action("Add", "FamilyNeedStatus", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyNeedStatus", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
    <form data-call method="get" action="<%= Url.Action("PrimaryParentNeedStatus", "FamilyNeedStatus", New With {.Area = "CaseManagement"}) %>"><%= Html.Hidden("familyId", Model.ID) %><input type="submit" value="Primary parent has a need status" /></form>
</asp:Content>
