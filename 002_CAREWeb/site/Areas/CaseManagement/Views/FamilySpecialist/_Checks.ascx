<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
[{"url":"<%= Url.Action("CheckSpecialistStatus") %>","get":true,"flag":"inactive","message":"The specialist is inactive."}]
