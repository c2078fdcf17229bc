<%@ Page Title="Family" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% If Model.ID = 0 Then %>
    <h2>Family</h2>
    <p><%= Html.ActionLink("Add a family", "Add", "Family", New With {.Area = "CaseManagement"}, Nothing) %></p>
    <% Html.RenderAction("ShowSearch", "Family", New With {.Area = "CaseManagement"}) %>
    <% Else %>
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <%= Html.ValidationSummary() %>
    <% Html.RenderPartial("_ValidationErrors") %>
    <form method="post" action="<%= Url.Action("Update", "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>">
        <% Html.RenderPartial("_ParentInformation", Model) %>
        <input type="submit" value="Save" />
    </form>
    <form method="post" action="<%= Url.Action("Delete", "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>">
        <input type="submit" value="Delete family" />
    </form>
    <% End If %>
</asp:Content>
