<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The regional market rates for a child's schedule: its provider type and age bracket, the effective date in
     force (DefaultEffectiveDate) and the descriptions to choose from (RMRDescription), sent to ListByEffectiveDate. --%>
<% If ViewData("Error") IsNot Nothing Then %><p class="error"><%= Html.Encode(ViewData("Error")) %></p><% End If %>
<% If ViewData("RMRDescription") IsNot Nothing Then %>
<ul><% For Each d In ViewData("RMRDescription") %><% If d IsNot Nothing Then %><li><%= d.ID %>: <%= Html.Encode(d.Name) %></li><% End If %><% Next %></ul>
<% End If %>
<% ViewData("EffectiveDate") = ViewData("DefaultEffectiveDate")
   ViewData("FormMethod") = "get"
   ViewData("FormAction") = "ListByEffectiveDate" : Html.RenderPartial("_ActionForm") %>
