<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A detail's rates of one effective date (Description, EffectiveDate), deleted through DeleteDetailRateByEffectiveDate. --%>
<p><%= Html.Encode(ViewData("RateBookName")) %></p>
<% ViewData("FormAction") = "DeleteDetailRateByEffectiveDate" : Html.RenderPartial("_ActionForm") %>
