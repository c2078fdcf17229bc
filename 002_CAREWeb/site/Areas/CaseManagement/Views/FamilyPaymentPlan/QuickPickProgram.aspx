<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.CashReceiptProgramItem))" %>
<% Html.RenderPartial("~/Areas/FamilyFee/Views/CashReceiptEntry/QuickPickProgram.aspx", Model) %>
