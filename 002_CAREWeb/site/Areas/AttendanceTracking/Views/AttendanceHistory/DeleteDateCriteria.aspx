<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage" %>
<%-- The dates whose submitted attendance Delete removes (not before the accounting closing date). --%>
<p>Accounting closing date: <%= Html.Encode(If(ViewData("AccountClosingDate") = Date.MinValue.ToString("d"), "", ViewData("AccountClosingDate")))%></p>
<label>Start <input name="CriteriaStartDate" /></label> <label>Stop <input name="CriteriaStopDate" /></label>
