<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<h3>Text the <%= Html.Encode(ViewData("ObjectName")) %> <%= ViewData("ObjectID") %></h3>
<% Html.RenderPartial("_SendForm", CType(ViewData("Assigned"), List(Of CAREData.SMSUtility_lstFamilyProvider_Result))) %>
