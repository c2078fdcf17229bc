<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A provider's rate book (ProviderName, NewRateBook), saved through SaveRateBook under the name given (ProviderName). --%>
<p><%= Html.Encode(ViewData("ProviderName")) %></p>
<% ViewData("Mode") = If(CBool(ViewData("NewRateBook")), "Add", "Edit") : ViewData("RateBookName") = ViewData("ProviderName")
   ViewData("FormAction") = "SaveRateBook" : Html.RenderPartial("_ActionForm") %>
