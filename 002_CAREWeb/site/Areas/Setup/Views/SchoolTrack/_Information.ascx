<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A school track and its vacations (TrackVacationListing). --%>
<% Dim fields = New ViewDataDictionary(ViewData)
   fields("FieldsReadOnly") = True
   Html.RenderPartial("_Fields", Model, fields)
   Html.RenderPartial("ListContent", ViewData("TrackVacationListing"), New ViewDataDictionary()) %>
