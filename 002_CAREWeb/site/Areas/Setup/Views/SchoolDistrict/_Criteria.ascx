<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The district's name, saved through SaveSchoolDistrict (Mode Add for a new district), or deleted. --%>
<% Dim id = CInt(If(ViewData("DistrictID"), 0)) %>
<form data-call method="post" action="<%= Url.Action("SaveSchoolDistrict") %>">
    <input type="hidden" name="Mode" value="<%= If(id = 0, "Add", "Edit") %>" />
    <input type="hidden" name="DistrictID" value="<%= id %>" />
    <label for="DistrictName">District name</label> <input type="text" id="DistrictName" name="DistrictName" value="<%= Html.AttributeEncode(ViewData("DistrictName")) %>" />
    <input type="submit" value="<%= If(id = 0, "Add district", "Save district") %>" />
</form>
<% If id <> 0 Then %>
<form data-call method="post" action="<%= Url.Action("DeleteSchoolDistrict", New With {.DistrictID = id}) %>"><input type="submit" value="Delete district" /></form>
<% End If %>
