<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A new rate book detail: as an edited one. --%>
<% Html.RenderPartial("_DetailEdit") %>
