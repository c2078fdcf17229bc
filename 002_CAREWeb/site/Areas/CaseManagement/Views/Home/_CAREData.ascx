<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- CARE records import/export (Home/UpdateImportCARERecords): a file of CARE records to import, or the families to
     export (division, program group and period, checked by the rules ImportExportCARERecords sets; UpdateExportCARERecords
     returns the file). The import's answer is this fragment again, shown in place. --%>
<h3>CARE records</h3>
<% If ViewData("ImportStatus") IsNot Nothing Then %><p class="notice">The records were imported.</p><% End If %>
<form data-call method="post" enctype="multipart/form-data" action="<%= Url.RouteUrl("UpdateImportCARERecords") %>">
    <input type="hidden" name="Export" value="false" />
    <input type="file" name="FileLocation" /> <input type="submit" value="Import" />
</form>
<form method="post" action="<%= Url.RouteUrl("UpdateImportCARERecords") %>" <% Html.RenderPartial("_FormRules") %>>
    <input type="hidden" name="Export" value="true" />
    Division ID <input type="text" name="DivisionID" value="0" />
    Program group ID <input type="text" name="ProgramGroupID" value="0" />
    From <input type="text" id="StartDate" name="StartDate" /> to <input type="text" id="StopDate" name="StopDate" />
    <input type="submit" value="Export" />
</form>
