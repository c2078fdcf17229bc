<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A detail's advanced setting, its inactive date: saved through UpdateRateBookDetail. --%>
<% ViewData("RateBookDetailDisplay") = ViewData("RateDisplay")
   ViewData("FormAction") = "UpdateRateBookDetail" : Html.RenderPartial("_ActionForm") %>
