<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.FamilyDocument))" %>
<%-- The family's documents: each opens its file (ShowDocument), has its edit form and posts Delete. --%>
<% Dim familyID = If(ViewData("FamilyID"), ViewData("parentId")) %>
<table>
    <tr><th>Date</th><th>Description</th><th>Category</th><th>File</th><th></th></tr>
    <% For Each d In Model %>
    <tr><td><%= If(d.Date.HasValue, d.Date.Value.ToShortDateString(), "") %></td><td><%= Html.Encode(d.Description) %></td>
        <td><%= If(d.DocumentCategory Is Nothing, "", Html.Encode(d.DocumentCategory.Name)) %></td>
        <td><%= Html.ActionLink(If(d.Filepath, "file"), "ShowDocument", "FamilyLaserficheDocument", New With {.familyDocumentID = d.ID}, Nothing) %></td>
        <td><%= Html.ActionLink("Edit", "Edit", "FamilyLaserficheDocument", New With {.familyID = familyID, .familyDocumentID = d.ID}, Nothing) %>
            <form data-call method="post" action="<%= Url.Action("Delete", "FamilyLaserficheDocument", New With {.familyID = familyID, .familyDocumentID = d.ID}) %>"><input type="submit" value="Delete" /></form></td></tr>
    <% Next %>
</table>
