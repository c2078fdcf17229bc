<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A detail's rates to delete (Description, EffectiveDate): those of one effective date (DeleteDetailRateByEffectiveDate),
     or one age bracket's (DeleteRateBookDetailRate). --%>
<p><%= Html.Encode(ViewData("RateBookName")) %>: <%= Html.Encode(ViewData("Description")) %></p>
<% ViewData("FormAction") = "DeleteDetailRateByEffectiveDate" : Html.RenderPartial("_ActionForm")
   ViewData("FormCall") = True
   ViewData("FormAction") = "DeleteRateBookDetailRate" : Html.RenderPartial("_ActionForm") %>
