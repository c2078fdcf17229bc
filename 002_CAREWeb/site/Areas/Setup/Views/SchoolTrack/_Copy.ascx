<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Copies one track's vacations (or, by Type, its other dates) between two dates into another track: sent to Paste. --%>
<% ViewData("FormAction") = "Paste" : Html.RenderPartial("_ActionForm") %>
