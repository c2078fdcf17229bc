<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.ProviderLog)" %>
<%-- Copies the provider log note to a family's case notes (CopyToFamilyNotes, a POST). --%>
<form data-call method="post" action="<%= Url.Action("CopyToFamilyNotes", "ProviderLogNotes") %>">
<%= Html.Hidden("ID", Model.ID) %>
<label for="FamilyID">FamilyID</label> <%= Html.TextBox("FamilyID") %>
<label for="LogDate">LogDate</label> <%= Html.TextBox("LogDate", Model.LogDate) %>
<label for="LogNotes">LogNotes</label> <%= Html.TextArea("LogNotes", Model.LogNotes) %>
<input type="submit" value="Copy" />
</form>
