<%@ Page Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server"><% Html.RenderPartial("_ComplianceForm", Model) %>
<p><a href="<%= Url.Action("TaskSelector", New With {.ScheduleID = ViewData("parentId"), .ScheduleComplianceID = Model.ID}) %>">Tasks</a></p><% If Request.HttpMethod = "GET" Then Html.RenderAction("ListContent", "ScheduleComplianceTask", New With {.parentId = Model.ID}) ' Update's answer: ListContent answers GET only %>
<% Html.RenderPartial("_MarkComplete", Model.ScheduleComplianceTasks, New ViewDataDictionary(ViewData) From {{"TaskController", "ScheduleComplianceTask"}, {"TaskKey", "scheduleComplianceTaskID"}}) %></asp:Content>
