<%@ Page Title="Child Program" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<p>Program source: <%= ViewData("ProgramLevel") %></p>
<% Html.RenderAction("List", "ChildProgram", New With {.parentId = Model.ID}) %>
<% Html.RenderAction("List", "ChildProgramSchedule", New With {.parentId = Model.ID}) %>
</asp:Content>
