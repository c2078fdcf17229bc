<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.ProviderPaymentHistory_VoucherID))" %>
<select name="VoucherIDFrom"><% For Each v In Model %><option value="<%= v.VoucherID %>"><%= v.VoucherID %></option><% Next %></select>
