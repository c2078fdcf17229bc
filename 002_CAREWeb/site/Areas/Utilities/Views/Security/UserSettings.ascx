<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.User)" %>
<% Html.RenderPartial("~/Areas/Security/Views/Group/UserSettings.ascx", Model) %>
