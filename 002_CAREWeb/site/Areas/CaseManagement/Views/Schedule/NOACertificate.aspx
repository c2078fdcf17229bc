<%@ Page Title="Schedule NOACertificate" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<p><a href="<%= Url.Action("Add", "ScheduleNOACertificate", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ScheduleNOACertificate", New With {.parentId = Model.ID}) %>
<form data-call method="get" action="<%= Url.Action("GetEffectiveDate", "ScheduleNOACertificate", New With {.id = Nothing, .parentId = Model.ID, .scheduleId = Model.ID}) %>"><input type="submit" value="The schedule's start" /></form>
</asp:Content>
