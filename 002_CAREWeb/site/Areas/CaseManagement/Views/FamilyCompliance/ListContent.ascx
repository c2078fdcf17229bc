<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of List(Of CAREData.FamilyCompliance))" %>
<%-- The family's compliances (with their tasks) and review reminders, each with its edit (opened in place) and delete buttons. --%>
<table>
    <tr><th>Due date</th><th>Specialist</th><th>Tasks</th><th></th></tr>
    <% For Each c In Model %>
    <tr><td><%= c.DueDate.ToShortDateString() %></td><td><%= If(c.Specialist Is Nothing, "", Html.Encode(c.Specialist.Name)) %></td>
        <td><%= Html.Encode(String.Join(", ", c.FamilyComplianceTasks.Select(Function(t) t.ComplianceTask.Name & If(t.CompletionDate.HasValue, " (done " & t.CompletionDate.Value.ToShortDateString() & ")", "")))) %></td>
        <td><form data-call method="get" action="<%= Url.Action("Edit", "FamilyCompliance", New With {.familyID = ViewData("FamilyID"), .familyComplianceID = c.ID}) %>"><input type="submit" value="Edit" /></form>
            <form data-call method="post" action="<%= Url.Action("Delete", "FamilyCompliance", New With {.familyID = ViewData("FamilyID"), .familyComplianceID = "", .ID = c.ID}) %>"><input type="submit" value="Delete" /></form></td></tr>
    <% Next %>
</table>
<h3>Reminders</h3>
<table>
    <tr><th>Review date</th><th>Memo</th><th>Completed</th><th></th></tr>
    <% For Each r As CAREData.FamilyReviewDate In ViewData("FamilyReminders") %>
    <tr><td><%= If(r.ReviewDate.HasValue, r.ReviewDate.Value.ToShortDateString(), "") %></td><td><%= Html.Encode(r.ReviewMemo) %></td>
        <td><%= If(r.CompletionDate.HasValue, r.CompletionDate.Value.ToShortDateString(), "") %></td>
        <td><form data-call method="get" action="<%= Url.Action("EditReminder", "FamilyCompliance", New With {.familyID = ViewData("FamilyID"), .familyComplianceID = "", .familyReminderID = r.ID}) %>"><input type="submit" value="Edit" /></form>
            <form data-call method="post" action="<%= Url.Action("DeleteReminder", "FamilyCompliance", New With {.familyID = ViewData("FamilyID"), .familyComplianceID = "", .ID = r.ID}) %>"><input type="submit" value="Delete" /></form></td></tr>
    <% Next %>
</table>
