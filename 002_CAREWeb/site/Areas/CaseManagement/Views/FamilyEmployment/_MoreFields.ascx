<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- An employer looked up by its ID (getEmployer): its name and industry type, for the company name and industry fields. --%>
<p><label for="EmployerID">Employer ID</label> <input type="text" id="EmployerID" name="EmployerID" />
    <span data-fill="<%= Url.Action("getEmployer") %>" data-on="EmployerID" data-get data-key="name"></span> (industry type <span data-fill="<%= Url.Action("getEmployer") %>" data-on="EmployerID" data-get data-key="indutryID"></span>)</p>
