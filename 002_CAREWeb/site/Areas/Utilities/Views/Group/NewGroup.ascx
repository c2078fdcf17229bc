<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<% Html.RenderPartial("~/Areas/Security/Views/Group/NewGroup.ascx") %>
