<%@ Page Language="VB" Inherits="System.Web.Mvc.ViewPage" %>
<%-- The dates whose submitted attendance Delete removes (not before the accounting closing date). --%>
<% Html.RenderPartial("_AccountClosingDate") %>
<label>Start <input name="CriteriaStartDate" /></label> <label>Stop <input name="CriteriaStopDate" /></label>
