<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The program search (Search), the name of a program ID typed in shown (LookupName); and the programs of a display
     choice (ProgramListContent) opened in place. --%>
<form novalidate="novalidate" method="get" action="<%= Url.Action("Search") %>">
    <label for="Search_ProgramID">ProgramID</label> <input type="text" id="Search_ProgramID" name="ProgramID" />
    <label for="Search_ProgramName">ProgramName</label> <input type="text" id="Search_ProgramName" name="ProgramName" data-fill="<%= Url.Action("LookupName") %>" data-get="data-get" data-on="ProgramID" data-with='{"id":"ProgramID"}' data-key="name" />
    <input type="submit" value="Search" />
</form>
<form data-call="data-call" method="get" action="<%= Url.Action("ProgramListContent") %>">
    <label>Display <select name="Display"><option value="0">Active</option><option value="1">Inactive</option><option value="2">All</option></select></label>
    <input type="submit" value="List programs" />
</form>
