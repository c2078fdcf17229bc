<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The shared fields, the parent (ParentTypeID) picked from the controller's ParentList. --%>
<% If ViewData("ParentList") IsNot Nothing Then ViewData("ParentTypeID") = New SelectList(DirectCast(ViewData("ParentList"), IEnumerable), "ID", "Name")
   Html.RenderPartial("~/Views/Shared/_Fields.ascx", Model) %>
