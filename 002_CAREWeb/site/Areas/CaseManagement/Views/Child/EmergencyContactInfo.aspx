<%@ Page Title="Child EmergencyContactInfo" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<form method="post" action="<%= Url.Action("UpdateEmergencyContactInfo", "Child", New With {.id = Model.ID}) %>">
PhysicianName <%= Html.TextBox("PhysicianName", Model.PhysicianName) %> PhysicianPhoneNumber <%= Html.TextBox("PhysicianPhoneNumber", Model.PhysicianPhoneNumber) %>
<input type="submit" value="Save" /></form>
<p><a href="<%= Url.Action("Add", "ChildEmergencyContact", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ChildEmergencyContact", New With {.parentId = Model.ID}) %>
<form data-call method="get" action="<%= Url.Action("CopyCriteria", "ChildEmergencyContact") %>"><%= Html.Hidden("ChildId", Model.ID) %><input type="submit" value="Copy to other children" /></form>
<form data-call method="get" action="<%= Url.Action("CellPhoneContacts", "ChildEmergencyContact") %>"><%= Html.Hidden("FamilyID", Model.FamilyID) %><input type="submit" value="Family has a cell phone contact" /></form>
</asp:Content>
