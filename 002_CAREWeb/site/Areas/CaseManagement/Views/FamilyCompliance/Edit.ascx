<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyCompliance)" %>
<% Html.RenderPartial("Show", Model) %>
