<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyCompliance)" %>
<%-- A new compliance for the family (FamilyComplianceController.Create): due date, specialist, and the compliance tasks
     chosen (AllowedFamilyCompliances), each task's memo in the field named by its ID. Create answers with the family's list
     (ListContent, a fragment), shown in place (data-call). --%>
<p>Family: <%= Html.Encode(ViewData("ParentName")) %></p>
<form data-call method="post" action="<%= Url.Action("Create", New With {.familyID = ViewData("FamilyID"), .familyComplianceID = ""}) %>">
    <p><label for="DueDate">Due date</label> <%= Html.TextBox("DueDate", "") %></p>
    <p><label for="SpecialistID">Specialist</label> <%= Html.DropDownList("SpecialistID", DirectCast(ViewData("Specialists"), SelectList), "") %></p>
    <table>
        <tr><th>Task</th><th>Memo</th></tr>
        <% For Each task As SelectListItem In DirectCast(ViewData("AvailableFamilyCompliances"), SelectList) %>
        <tr><td><label><input type="checkbox" name="AllowedFamilyCompliances" value="<%= task.Value %>" /> <%= Html.Encode(task.Text) %></label></td>
            <td><input type="text" name="<%= task.Value %>" /></td></tr>
        <% Next %>
    </table>
    <input type="submit" value="Save" />
</form>
