<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A detail's advanced setting, its inactive date: saved through UpdateRateBookDetail. --%>
<% ViewData("RateBookDetailDisplay") = ViewData("RateDisplay")
   If ViewData("RateBookDetailRights") Is Nothing OrElse ViewData("RateBookDetailRights").CanEdit Then ViewData("FormAction") = "UpdateRateBookDetail" : Html.RenderPartial("_ActionForm") %>
