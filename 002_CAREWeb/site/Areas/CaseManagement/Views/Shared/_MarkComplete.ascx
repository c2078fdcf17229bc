<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- A compliance record's tasks, one of them marked complete in place (the task controller's MarkComplete, which answers
     the completion date it recorded). --%>
<% Dim tasks = If(TryCast(Model, IEnumerable), New Object() {}).Cast(Of Object)().ToList() %>
<% If tasks.Count > 0 Then %>
<form data-call method="post" action="<%= Url.Action("MarkComplete", CStr(ViewData("TaskController")), New With {.id = Nothing, .parentId = Nothing}) %>">
    <select name="<%= ViewData("TaskKey") %>"><% For Each t In tasks %><option value="<%= If(TypeOf t Is CAREData.ScheduleComplianceTask, t.ScheduleComplianceTaskID, t.ID) %>"><%= Html.Encode(t.ComplianceTask.Name) %> <%= t.CompletionDate %></option><% Next %></select>
    <input type="submit" value="Mark complete" />
</form>
<% End If %>
