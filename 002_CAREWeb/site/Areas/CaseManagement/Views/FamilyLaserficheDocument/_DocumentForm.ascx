<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyDocument)" %>
<%-- A family document (FamilyLaserficheDocumentController): date, description, category and the file, posted as
     multipart to Create (file FileUpload1) or Update (file FileUpload2, kept when none is chosen). --%>
<% Dim adding = Model.ID = 0 %>
<% Html.RenderPartial("_ValidationErrors") %>
<form method="post" enctype="multipart/form-data" action="<%= Url.Action(If(adding, "Create", "Update"), New With {.familyID = ViewData("FamilyID"), .familyDocumentID = If(adding, Nothing, CType(Model.ID, Object))}) %>">
    <p><label for="Date">Date</label> <%= Html.TextBox("Date", If(Model.Date.HasValue, Model.Date.Value.ToShortDateString(), "")) %></p>
    <p><label for="Description">Description</label> <%= Html.TextBox("Description", Model.Description) %></p>
    <p><label for="DocumentCategoryID">Category ID</label> <%= Html.TextBox("DocumentCategoryID", Model.DocumentCategoryID) %></p>
    <p><label for="File">File</label> <input type="file" id="File" name="<%= If(adding, "FileUpload1", "FileUpload2") %>" /> <%= Html.Encode(Model.Filepath) %></p>
    <input type="submit" value="Save" />
</form>
