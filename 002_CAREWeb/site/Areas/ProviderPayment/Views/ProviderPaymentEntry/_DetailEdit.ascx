<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.ProviderPaymentEntry)" %>
<% Html.RenderPartial("_DetailNew", Model) %>
<form data-call method="post" action="<%= Url.Action("DeleteDetail", New With {.id = Model.ID}) %>"><input type="submit" value="Delete" /></form>
