<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The school search (Search), the name of a school ID typed in shown (Find). --%>
<form novalidate="novalidate" method="get" action="<%= Url.Action("Search", "School") %>">
    <label for="Search_id">id</label> <input type="text" id="Search_id" name="id" />
    School: <span data-fill="<%= Url.Action("Find", "School") %>" data-get="data-get" data-on="id" data-with='{"ID":"id"}' data-key="name"></span>
    <label for="Search_Name">Name</label> <input type="text" id="Search_Name" name="Name" />
    <label for="Search_StreetAddress">StreetAddress</label> <input type="text" id="Search_StreetAddress" name="StreetAddress" />
    <label for="Search_City">City</label> <input type="text" id="Search_City" name="City" />
    <input type="submit" value="Search" />
</form>
