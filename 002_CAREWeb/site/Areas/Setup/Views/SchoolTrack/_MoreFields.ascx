<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The track template's name, shown when its ID is typed (SchoolTrackTemplate GetSchoolTrackTemplate). --%>
<p>Template: <span data-fill="<%= Url.Action("GetSchoolTrackTemplate", "SchoolTrackTemplate") %>" data-get data-key="name" data-on="SchoolTrackTemplateID" data-with='{"ID":"SchoolTrackTemplateID"}'></span></p>
