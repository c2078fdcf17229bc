<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A template's vacations, opened in place (ListContentBySchoolTemplateTrackID), and a new vacation of a template (AddVacationTemplate). --%>
<% Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "ListContentBySchoolTemplateTrackID"}, {"FormMethod", "get"}, {"FormCall", True}})
   Html.RenderPartial("_ActionForm", Nothing, New ViewDataDictionary(ViewData) From {{"FormAction", "AddVacationTemplate"}, {"FormMethod", "get"}}) %>
