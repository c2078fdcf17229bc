<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- E-List import (Home/UpdateImportEListRecord): a tab-separated E-List file for the chosen division; after an import
     the family and children it made. The file is checked first for a family (and its children) already in CARE
     (ValidateDuplicate_EList reads the file's lines from the request), and imported in place. --%>
<h3>E-List import</h3>
<% If ViewData("FamilyID") IsNot Nothing Then %>
<p>Imported family <%= Html.ActionLink(CStr(ViewData("FamilyName")), "Show", "Family", New With {.Area = "CaseManagement", .id = ViewData("FamilyID")}, Nothing) %>;
   children <%= Html.Encode(ViewData("ChildName")) %> (<%= Html.Encode(ViewData("ChildID")) %>).</p>
<% End If %>
<form data-call method="post" enctype="multipart/form-data" action="<%= Url.RouteUrl("UpdateImportEListRecord") %>"
    data-checks='[{"url":"<%= Url.RouteUrl("ValidateDuplicate_EList") %>","flag":"familyNames","message":"The file&#39;s family is already in CARE (a family of the same name)."}]'>
    Division ID <input type="text" name="DivisionID" value="1" />
    <input type="file" name="FileLocation" /> <input type="submit" value="Import" />
</form>
