<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<h4>School</h4>
<% If Model IsNot Nothing Then %><p>Most recent: <%= Html.Encode(Model.ID) %> (<%= If(Model.StartDate, "") %> – <%= If(Model.StopDate, "") %>)</p><% End If %>
<% If ViewData("SchoolSchedule") IsNot Nothing Then Html.RenderPartial("_ResultRows", ViewData("SchoolSchedule")) %>
