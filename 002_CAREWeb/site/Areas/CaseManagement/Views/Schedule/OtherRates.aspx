<%@ Page Title="Schedule OtherRates" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<p><a href="<%= Url.Action("Add", "ScheduleOtherRate", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ScheduleOtherRate", New With {.parentId = Model.ID}) %>
</asp:Content>
