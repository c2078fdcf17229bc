<%@ Page Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server"><% Html.RenderPartial("_ComplianceForm", Model) %>
<p><a href="<%= Url.Action("TaskSelector", New With {.providerID = ViewData("parentId"), .ProviderComplianceID = Model.ID}) %>">Tasks</a></p><% If Request.HttpMethod = "GET" Then Html.RenderAction("ListContent", "ProviderComplianceTask", New With {.parentId = Model.ID}) %>
<% Html.RenderPartial("_MarkComplete", Model.ProviderComplianceTasks, New ViewDataDictionary(ViewData) From {{"TaskController", "ProviderComplianceTask"}, {"TaskKey", "providerComplianceTaskID"}}) %></asp:Content>
