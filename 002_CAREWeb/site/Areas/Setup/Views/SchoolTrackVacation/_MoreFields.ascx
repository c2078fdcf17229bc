<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The school track's name, shown when its ID is typed (SchoolTrack GetSchoolTrack). --%>
<p>Track: <span data-fill="<%= Url.Action("GetSchoolTrack", "SchoolTrack") %>" data-get data-key="name" data-on="SchoolTrackID" data-with='{"ID":"SchoolTrackID"}'></span></p>
