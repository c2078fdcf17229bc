<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A new rate sheet for a detail, opened in place with its rules: an effective date's rates, new or copied (CreateDetailRate). --%>
<% ViewData("FormRules") = True
   ViewData("RateBookDetailDisplay") = ViewData("RateDisplay")
   ViewData("FormCall") = True
   ViewData("FormAction") = "CreateDetailRate" : Html.RenderPartial("_ActionForm") %>
