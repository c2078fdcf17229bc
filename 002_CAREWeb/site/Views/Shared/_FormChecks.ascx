<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The checks (care.js data-checks) that a screen's record form names: its folder's _Checks, which writes the attribute; none where it has none. --%>
<% If ViewEngines.Engines.FindPartialView(ViewContext.Controller.ControllerContext, "_Checks").View IsNot Nothing Then Html.RenderPartial("_Checks") %>
