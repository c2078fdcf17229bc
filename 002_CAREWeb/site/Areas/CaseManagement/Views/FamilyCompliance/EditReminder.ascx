<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyReviewDate)" %>
<% Html.RenderPartial("_DetailFormReminder", Model) %>
