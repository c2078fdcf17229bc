<%@ Page Title="Income and fees" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Income and fees</h3>
    <p><a href="<%= Url.Action("Add", "FamilyIncomeFeeHistory", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyIncomeFeeHistory", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
    <form data-call method="get" action="<%= Url.Action("GetFamilyFees_Fee", "Family", New With {.Area = "CaseManagement"}) %>"><%= Html.Hidden("familyID", Model.ID) %>
        <label>Income and fee ID <input type="text" name="incomeFeeId" data-required="data-required" /></label> <input type="submit" value="Family fee" /></form>
</asp:Content>
