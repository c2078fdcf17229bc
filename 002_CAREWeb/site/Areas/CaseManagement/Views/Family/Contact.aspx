<%@ Page Title="Contacts" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Contacts</h3>
    <p><a href="<%= Url.Action("Add", "FamilyContact", New With {.Area = "CaseManagement", .parentId = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyContact", New With {.Area = "CaseManagement", .parentId = Model.ID}) %>
    <form data-call method="get" action="<%= Url.Action("CellPhoneContacts", "FamilyContact", New With {.Area = "CaseManagement", .familyContactID = Nothing}) %>"><%= Html.Hidden("FamilyID", Model.ID) %><input type="submit" value="Has a cell phone contact?" /></form>
</asp:Content>
