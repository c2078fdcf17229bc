<%@ Page Title="Child Program" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Child)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Child", Model) %>
<p>Program source: <%= ViewData("ProgramLevel") %></p>
<p><a href="<%= Url.Action("Add", "ChildProgram", New With {.parentId = Model.ID}) %>">Add</a></p><% Html.RenderAction("ListContent", "ChildProgram", New With {.parentId = Model.ID}) %>
<h3>Schedules by program</h3><% Html.RenderAction("ListContent", "ChildProgramSchedule", New With {.parentId = Model.ID}) %>
<%-- Whether a new or changed program generates a notice (the option), and the notice templates in effect for the child to generate one from. --%>
<% For Each c In {"ChildProgram", "ChildProgramSchedule"} %>
<h4><%= c %> notice</h4>
<form data-call method="get" action="<%= Url.Action("GenerateNOAOption_NewProgram", c) %>"><select name="ProgramNew"><option value="true">New program</option><option value="false">Changed program</option></select> <input type="submit" value="Notice option" /></form>
<form data-call method="get" action="<%= Url.Action("NOATemplateSelection", c) %>"><%= Html.Hidden("ChildID", Model.ID) %><%= Html.Hidden("NOACategoryCode", "CHILD") %>
    <label>EffectiveDate <input type="text" name="EffectiveDate" data-required="data-required" /></label> <label>GenerateNOAOption <input type="text" name="GenerateNOAOption" value="1" data-required="data-required" /></label> <input type="submit" value="Notice templates" />
    <button type="submit" data-call formaction="<%= Url.Action("NOATemplateCount", c) %>">Template count</button></form>
<% Next %>
</asp:Content>
