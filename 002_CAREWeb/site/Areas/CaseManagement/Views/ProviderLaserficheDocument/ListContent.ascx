<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.ProviderDocument))" %>
<%-- The provider's documents: each opens its file (ShowDocument), has its edit form and posts Delete. --%>
<table class="list">
    <tr><th>Date</th><th>Description</th><th>Category</th><th>File</th><th></th></tr>
    <% For Each d In Model %>
    <tr><td><%= If(d.Date.HasValue, d.Date.Value.ToShortDateString(), "") %></td><td><%= Html.Encode(d.Description) %></td>
        <td><%= If(d.DocumentCategory Is Nothing, "", Html.Encode(d.DocumentCategory.Name)) %></td>
        <td><%= Html.ActionLink(If(d.Filepath, "file"), "ShowDocument", "ProviderLaserficheDocument", New With {.providerDocumentID = d.ID, .parentId = ViewData("parentId")}, Nothing) %></td>
        <td><%= Html.ActionLink("Edit", "Edit", "ProviderLaserficheDocument", New With {.id = d.ID, .parentId = ViewData("parentId")}, Nothing) %>
            <form data-call method="post" action="<%= Url.Action("Delete", "ProviderLaserficheDocument", New With {.id = d.ID, .parentId = ViewData("parentId")}) %>"><input type="submit" value="Delete" /></form></td></tr>
    <% Next %>
</table>
