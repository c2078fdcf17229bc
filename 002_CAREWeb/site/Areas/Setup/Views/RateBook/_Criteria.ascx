<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A provider's rate book (ProviderName, NewRateBook), saved through SaveRateBook. --%>
<p><%= Html.Encode(ViewData("ProviderName")) %></p>
<% ViewData("Mode") = If(CBool(ViewData("NewRateBook")), "Add", "Edit")
   ViewData("FormAction") = "SaveRateBook" : Html.RenderPartial("_ActionForm") %>
