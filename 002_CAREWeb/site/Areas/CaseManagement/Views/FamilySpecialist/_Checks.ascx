<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The specialist checked before its form saves (CheckSpecialistStatus): an inactive one is refused. --%>
 data-checks='[{"url":"<%= Url.Action("CheckSpecialistStatus") %>","get":true,"flag":"inactive","message":"The specialist is inactive."}]'