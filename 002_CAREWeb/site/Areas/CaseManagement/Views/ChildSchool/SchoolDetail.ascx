<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A school of the child with its tracks and hours (the list of the child's schools). --%>
<% Html.RenderAction("ListContent", "ChildSchool", New With {.parentId = ViewData("parentID")}) %>
