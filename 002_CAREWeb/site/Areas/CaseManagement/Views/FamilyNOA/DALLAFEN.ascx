<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The specialist of a DALLAFEN notice's action (FamilyNOA/DALLAFEN): the active specialists to pick from. --%>
<%= Html.Hidden("FamilyNOAID", ViewData("FamilyNOAID")) %><%= Html.Hidden("NOAAction", ViewData("NOAAction")) %>
<p><label for="SpecialistID">Specialist</label> <%= Html.DropDownList("SpecialistID", New SelectList(DirectCast(ViewData("Specialists"), IEnumerable), "ID", "Name")) %></p>
