<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The school district's name, shown when its ID is typed (SchoolDistrict GetSchoolDistrict). --%>
<p>District: <span data-fill="<%= Url.Action("GetSchoolDistrict", "SchoolDistrict") %>" data-get data-key="name" data-on="SchoolDistrictID" data-with='{"ID":"SchoolDistrictID"}'></span></p>
