<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A new rate sheet for a detail: an effective date's rates, new or copied (CreateDetailRate). --%>
<% ViewData("RateBookDetailDisplay") = ViewData("RateDisplay")
   ViewData("FormAction") = "CreateDetailRate" : Html.RenderPartial("_ActionForm") %>
