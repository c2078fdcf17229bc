<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The template search, opened in place (SearchCriteria), and a template's school tracks (VacationAndSchoolAssignment). --%>
<% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "SearchCriteria"}, {"FormMethod", "get"}, {"FormCall", True}})
   Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "VacationAndSchoolAssignment"}, {"FormMethod", "get"}}) %>
