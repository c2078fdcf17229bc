<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<% Html.RenderPartial("~/Areas/CaseManagement/Views/FamilyNOA/_ActionForm.ascx", Model) %>
