<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- Finding track templates by id or name: sent to Search. --%>
<% Html.RenderPartial("_Search") %>
