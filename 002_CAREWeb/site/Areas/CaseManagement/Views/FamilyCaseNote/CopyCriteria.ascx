<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyCaseNote)" %>
<%-- A case note to copy into a provider's log: the provider, and the log's date and text (the note's by default). --%>
<form data-call method="get" action="<%= Url.Action("CopyToProviderLogNotes", "FamilyCaseNote") %>">
<%= Html.Hidden("ID", Model.ID) %>
<p>Provider ID: <%= Html.TextBox("ProviderID") %></p>
<p>Log date: <%= Html.TextBox("LogDate", Model.NotesDate.ToShortDateString()) %></p>
<p>Notes: <%= Html.TextArea("LogNotes", Model.Notes) %></p>
<input type="submit" value="Copy" />
</form>
