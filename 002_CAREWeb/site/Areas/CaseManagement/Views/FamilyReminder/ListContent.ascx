<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.FamilyReminder))" %>
<%-- The family's reminders (FamilyReminderController.ListContent): Edit and Delete take the reminder as familyReminderID. --%>
<table class="list">
    <tr><th>Due date</th><th>Description</th><th>Completed</th><th></th></tr>
    <% For Each r In Model %>
    <tr><td><%= If(r.DueDate.HasValue, r.DueDate.Value.ToShortDateString(), "") %></td><td><%= Html.Encode(r.Description) %></td>
        <td><%= If(r.CompletionDate.HasValue, r.CompletionDate.Value.ToShortDateString(), "") %></td>
        <td><a href="<%= Url.Action("Edit", "FamilyReminder", New With {.familyID = ViewData("FamilyID"), .familyReminderID = r.ID}) %>">Edit</a>
            <form data-call method="post" action="<%= Url.Action("Delete", "FamilyReminder", New With {.familyID = ViewData("FamilyID"), .familyReminderID = r.ID}) %>" style="display:inline"><input type="submit" value="Delete" /></form></td></tr>
    <% Next %>
</table>
<% If Model.Count = 0 Then %><p>No records.</p><% End If %>
