<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of String))" %>
<ul><% For Each sched In Model %><li>Schedule <%= Html.Encode(sched) %></li><% Next %></ul>
