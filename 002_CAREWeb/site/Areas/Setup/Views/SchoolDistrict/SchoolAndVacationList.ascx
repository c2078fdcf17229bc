<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The district's schools and vacations, each on its own screen under the district. --%>
<p>
    <a href="<%= Url.Action("SchoolList", "School", New With {.DistrictID = ViewData("parentId")}) %>">Schools in this district</a> |
    <a href="<%= Url.Action("Index", "SchoolDistrictVacation", New With {.parentId = ViewData("parentId")}) %>">Vacations of this district</a>
</p>
