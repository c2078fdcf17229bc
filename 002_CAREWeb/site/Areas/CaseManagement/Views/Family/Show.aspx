<%@ Page Title="Family" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% If Model.ID = 0 Then %>
    <h2>Family</h2>
    <p><%= Html.ActionLink("Add a family", "Add", "Family", New With {.Area = "CaseManagement"}, Nothing) %></p>
    <% If Request.HttpMethod = "GET" Then Html.RenderAction("ShowSearch", "Family", New With {.Area = "CaseManagement"}) ' Update's and Delete's answer for a family they may not find: ShowSearch answers GET only %>
    <% Else %>
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <%= Html.ValidationSummary() %>
    <% Html.RenderPartial("_ValidationErrors") %>
    <form method="post" action="<%= Url.Action("Update", "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>" data-checks='[{"url":"<%= Url.Action("CheckForDuplicateSSN", "Family", New With {.Area = "CaseManagement"}) %>","get":true,"flag":"isDuplicate","with":{"FamilySSN":"PrimarySSN"}}]'>
        <% Html.RenderPartial("_ParentInformation", Model) %>
        <input type="submit" value="Save" />
    </form>
    <form method="post" action="<%= Url.Action("Delete", "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>">
        <input type="submit" value="Delete family" />
    </form>
    <form data-call method="get" action="<%= Url.Action("ViewUpdateActivity", New With {.lngID = Model.ID}) %>"><input type="submit" value="History" /></form>
    <%-- The family's application and notice forms, opened here. --%>
    <% For Each f In {"MELRATIA9600", "EssentialWorkerApplication", "NineDataElements", "PersonalRights", "FoodProgramApplication"} %>
    <form data-call method="get" action="<%= Url.Action(f, "Family", New With {.Area = "CaseManagement", .id = Model.ID}) %>"><input type="submit" value="<%= f %>" /></form>
    <% Next %>
    <% End If %>
</asp:Content>
