<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- E-List import (Home/UpdateImportEListRecord): a tab-separated E-List file for the chosen division; after an import
     the family and children it made. --%>
<h3>E-List import</h3>
<% If ViewData("FamilyID") IsNot Nothing Then %>
<p>Imported family <%= Html.ActionLink(CStr(ViewData("FamilyName")), "Show", "Family", New With {.Area = "CaseManagement", .id = ViewData("FamilyID")}, Nothing) %>;
   children <%= Html.Encode(ViewData("ChildName")) %> (<%= Html.Encode(ViewData("ChildID")) %>).</p>
<% End If %>
<form method="post" enctype="multipart/form-data" action="<%= Url.RouteUrl("UpdateImportEListRecord") %>">
    Division ID <input type="text" name="DivisionID" value="1" />
    <input type="file" name="FileLocation" /> <input type="submit" value="Import" />
</form>
