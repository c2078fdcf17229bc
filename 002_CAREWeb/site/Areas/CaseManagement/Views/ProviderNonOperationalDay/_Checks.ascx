<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The paid non-operational days limit checked before the day saves (ValidateNonOpDays answers 1 when the day may be saved). --%>
 data-checks='[{"url":"<%= Url.Action("ValidateNonOpDays", New With {.id = Nothing, .parentId = Nothing}) %>","get":true,"with":{"nonOpDate":"NonOperationalDate","reimbursable":"NonOperationalPay"},"ok":true,"message":"The maximum number of paid non-op days for the current fiscal year has been reached: the day is not saved."}]'
