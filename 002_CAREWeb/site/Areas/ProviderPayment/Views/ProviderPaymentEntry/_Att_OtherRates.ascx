<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.ScheduleOtherRatesItem))" %>
<% Html.RenderPartial("_OtherRates", Model) %>
