<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The accounting closing date that the controller puts into ViewData "AccountClosingDate"; an unset option (1/1/0001) shows empty. --%>
<p>Accounting closing date: <%= Html.Encode(If(ViewData("AccountClosingDate") = Date.MinValue.ToString("d"), "", ViewData("AccountClosingDate")))%></p>
