<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The employer lookup of the employment screens: Family/SearchEmployer reads EmployerID and EmployerName. --%>
<form method="get" action="<%= Url.Action("SearchEmployer", "Family", New With {.Area = "CaseManagement"}) %>">
    Employer ID <input type="text" id="EmployerID" name="EmployerID" />
    Name <input type="text" name="EmployerName" />
    <input type="submit" value="Search" />
</form>
