<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A new regional market rate description: sent to CreateDescription. --%>
<% ViewData("FormAction") = "CreateDescription" : Html.RenderPartial("_ActionForm") %>
