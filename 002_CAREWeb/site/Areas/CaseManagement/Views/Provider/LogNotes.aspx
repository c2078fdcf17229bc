<%@ Page Title="Provider LogNotes" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Provider)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Provider", Model) %>
<p><a href="<%= Url.Action("Add", "ProviderLogNotes", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ProviderLogNotes", New With {.parentId = Model.ID}) %>
<form method="get" action="<%= Url.Action("ListBySearchQuery", "ProviderLogNotes", New With {.id = Nothing, .parentId = Model.ID}) %>"><label>Notes <input type="text" name="query" /></label> <label>Log date from <input type="text" name="query" /></label> <label>to <input type="text" name="query" /></label> <input type="submit" value="Search" /></form>
<% If Model.tlnkProviderLogs.Count > 0 Then %>
<form data-call method="get" action="<%= Url.Action("CopyCriteria", "ProviderLogNotes", New With {.id = Nothing, .parentId = Nothing}) %>">
    <select name="Id"><% For Each n In Model.tlnkProviderLogs %><option value="<%= n.ID %>"><%= n.LogDate %> <%= Html.Encode(n.LogNotes) %></option><% Next %></select>
    <input type="submit" value="Copy to a family's case notes" />
    <button type="submit" data-call formmethod="post" formaction="<%= Url.Action("UpdateMessageViewStatus", "ProviderLogNotes", New With {.id = Nothing, .parentId = Nothing, .viewed = True}) %>">Mark read</button>
    <button type="submit" data-call formmethod="post" formaction="<%= Url.Action("UpdateMessageViewStatus", "ProviderLogNotes", New With {.id = Nothing, .parentId = Nothing, .viewed = False}) %>">Mark unread</button>
</form>
<% End If %>
</asp:Content>
