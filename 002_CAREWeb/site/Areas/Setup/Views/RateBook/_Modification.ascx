<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A rate book's name and provider, saved through SaveRateBook (Mode Add or Edit). --%>
<% ViewData("FormAction") = "SaveRateBook" : Html.RenderPartial("_ActionForm") %>
