<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.ProviderDocument)" %>
<%-- A provider document (ProviderLaserficheDocumentController): date, description, category and the file (Filepath),
     posted as multipart to Create or Update (the file kept when none is chosen). --%>
<% Dim adding = Model.ID = 0, providerID = If(ViewData("parentId"), ViewData("parentID")) %>
<% Html.RenderPartial("_ValidationErrors") %>
<form method="post" enctype="multipart/form-data" action="<%= Url.Action(If(adding, "Create", "Update"), New With {.id = If(adding, Nothing, CType(Model.ID, Object)), .parentId = providerID}) %>">
    <%= Html.Hidden("ProviderID", providerID) %>
    <p><label for="Date">Date</label> <%= Html.TextBox("Date", If(Model.Date.HasValue, Model.Date.Value.ToShortDateString(), "")) %></p>
    <p><label for="Description">Description</label> <%= Html.TextBox("Description", Model.Description) %></p>
    <p><label for="DocumentCategoryID">Category ID</label> <%= Html.TextBox("DocumentCategoryID", Model.DocumentCategoryID) %></p>
    <p><label for="Filepath">File</label> <input type="file" id="Filepath" name="Filepath" /> <%= Html.Encode(If(adding, "", Model.Filepath)) %></p>
    <input type="submit" value="Save" />
</form>
<p><%= Html.ActionLink("Back to the documents", "Documents", "Provider", New With {.id = providerID}, Nothing) %></p>
