<%@ Page Title="Case notes" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Family)" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <% Html.RenderPartial("_FamilyHeader", Model) %>
    <h3>Case notes</h3>
    <p><a href="<%= Url.Action("Add", "FamilyCaseNote", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", "FamilyCaseNote", New With {.Area = "CaseManagement", .parentId = Model.ID, .familyID = Model.ID}) %>
    <form method="get" action="<%= Url.Action("ListBySearchQuery", "FamilyCaseNote", New With {.Area = "CaseManagement", .familyID = Model.ID}) %>"><%= Html.Hidden("parentId", Model.ID) %>
        <label>Notes holding <input type="text" name="query" /></label> <label>and <input type="text" name="query" /></label> <input type="submit" value="Search" /></form>
    <% If Model.FamilyCaseNotes.Count > 0 Then %>
    <form data-call method="get" action="<%= Url.Action("CopyCriteria", "FamilyCaseNote", New With {.Area = "CaseManagement", .familyID = Model.ID}) %>">
        <select name="Id"><% For Each n In Model.FamilyCaseNotes %><option value="<%= n.ID %>"><%= n.NotesDate.ToShortDateString() %> <%= Html.Encode(n.Notes) %><%= If(n.Viewed, " (read)", "") %></option><% Next %></select>
        <input type="submit" value="Copy to a provider's log notes" />
        <button type="submit" data-call formmethod="post" formaction="<%= Url.Action("UpdateMessageViewStatus", "FamilyCaseNote", New With {.Area = "CaseManagement", .familyID = Model.ID, .viewed = True}) %>">Mark read</button>
        <button type="submit" data-call formmethod="post" formaction="<%= Url.Action("UpdateMessageViewStatus", "FamilyCaseNote", New With {.Area = "CaseManagement", .familyID = Model.ID, .viewed = False}) %>">Mark unread</button>
    </form>
    <% End If %>
</asp:Content>
