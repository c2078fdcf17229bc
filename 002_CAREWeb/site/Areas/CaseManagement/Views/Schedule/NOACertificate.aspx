<%@ Page Title="Schedule NOACertificate" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<p><a href="<%= Url.Action("Add", "ScheduleNOACertificate", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ScheduleNOACertificate", New With {.parentId = Model.ID}) %>
</asp:Content>
