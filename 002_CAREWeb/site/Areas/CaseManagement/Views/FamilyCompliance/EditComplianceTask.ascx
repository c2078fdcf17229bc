<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyComplianceTask)" %>
<% Html.RenderPartial("ShowComplianceTask", Model) %>
