<%@ Page Title="Child Schedules" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<table><tr><th>Schedule</th><th>Provider</th><th>Start</th><th>Stop</th></tr>
<% If ViewData("Schedules") IsNot Nothing Then %><% For Each s In ViewData("Schedules") %>
<tr><td><%= Html.ActionLink(CStr(s.ID), "Show", "Schedule", New With {.id = s.ID}, Nothing) %></td><td><%= Html.Encode(s.Provider.Name) %></td><td><%= s.StartDate %></td><td><%= s.StopDate %></td></tr>
<% Next %><% End If %></table>
</asp:Content>
