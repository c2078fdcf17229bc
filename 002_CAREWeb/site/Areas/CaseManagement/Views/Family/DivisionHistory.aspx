<%@ Page Title="Division history" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Division history</h3>
    <% Html.RenderAction("ListContent", "FamilyDivisionHistory", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
</asp:Content>
