<%@ Page Title="Service needs" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Service needs</h3>
    <p><a href="<%= Url.Action("Add", "FamilyServiceNeed", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyServiceNeed", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
    <form data-call method="get" action="<%= Url.Action("NeedListContent", "FamilyServiceNeed", New With {.Area = "CaseManagement", .parentId = Model.ID}) %>"><input type="submit" value="List by pages" /></form>
</asp:Content>
