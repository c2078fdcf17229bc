<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A school track and its vacations (TrackVacationListing), listed by their own controller so that each row's
     Show, Edit and Delete are the vacation's (not a track's of the same number). --%>
<% Dim fields = New ViewDataDictionary(ViewData)
   fields("FieldsReadOnly") = True
   Html.RenderPartial("_Fields", Model, fields)
   Html.RenderAction("ListContent", "SchoolTrackVacation", New With {.parentId = Model.ID}) %>
