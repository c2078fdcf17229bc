<%@ Page Title="Schedule OtherRates" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<p><a href="<%= Url.Action("Add", "ScheduleOtherRate", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ScheduleOtherRate", New With {.parentId = Model.ID}) %>
<form data-call method="get" action="<%= Url.Action("DescriptionList", "ScheduleOtherRate", New With {.id = Nothing}) %>"><input type="submit" value="Descriptions" /></form>
</asp:Content>
