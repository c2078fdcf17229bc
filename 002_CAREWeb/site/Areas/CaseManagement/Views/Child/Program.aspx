<%@ Page Title="Child Program" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<p>Program source: <%= ViewData("ProgramLevel") %></p>
<p><a href="<%= Url.Action("Add", "ChildProgram", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ChildProgram", New With {.parentId = Model.ID}) %>
<h3>Schedules by program</h3><% Html.RenderAction("ListContent", "ChildProgramSchedule", New With {.parentId = Model.ID}) %>
</asp:Content>
