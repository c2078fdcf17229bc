<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.FamilyServiceNeed)" %>
<%-- A family service need (FamilyServiceNeedController.Create/Update): the bound fields, School and Employment as 1
     when checked, a new contact line (ContactName1 ...) and, on add, the first week schedule with one day line. --%>
<% Dim adding = Model.ID = 0
   Dim d = Function(v As Date?) If(v.HasValue, v.Value.ToShortDateString(), "") %>
<% Html.RenderPartial("_ValidationErrors") %>
<form method="post" action="<%= Url.Action(If(adding, "Create", "Update"), New With {.id = If(adding, Nothing, CType(Model.ID, Object)), .parentId = ViewData("parentId")}) %>">
    <input type="hidden" name="FamilyID" value="<%= If(adding, ViewData("parentId"), Model.FamilyID) %>" />
    <p><label for="NeedStatusID">Need</label> <select id="NeedStatusID" name="NeedStatusID"><%= CStr(ViewData("NeedList")).Replace("value=""" & Model.NeedStatusID & """", "selected=""selected"" value=""" & Model.NeedStatusID & """") %></select></p>
    <p><label><input type="checkbox" name="Employment" value="1" <%= If(Model.Employment, "checked=""checked""", "") %> /> Employment</label>
       <label><input type="checkbox" name="School" value="1" <%= If(Model.School, "checked=""checked""", "") %> /> School</label></p>
    <p><label for="FamilyMemberID">Family member</label> <%= Html.DropDownList("FamilyMemberID", New SelectList(DirectCast(ViewData("ParentList"), IEnumerable), "ID", "Name", Model.FamilyMemberID)) %></p>
    <p><label for="IndustryTypeID">Industry</label> <%= Html.DropDownList("IndustryTypeID", New SelectList(DirectCast(ViewData("IndustryType"), IEnumerable), "Key", "Value", Model.IndustryTypeID)) %></p>
    <p><label for="ServiceStartDate">Start date</label> <%= Html.TextBox("ServiceStartDate", d(Model.ServiceStartDate)) %>
       <label for="ServiceStopDate">Stop date</label> <%= Html.TextBox("ServiceStopDate", d(Model.ServiceStopDate)) %></p>
    <p><label for="Name">Name</label> <%= Html.TextBox("Name", Model.Name) %></p>
    <p><label for="Address1">Address</label> <%= Html.TextBox("Address1", Model.Address1) %> <%= Html.TextBox("Address2", Model.Address2) %>
       <%= Html.TextBox("City", Model.City) %> <%= Html.TextBox("State", Model.State) %> <%= Html.TextBox("ZipCode", Model.ZipCode) %></p>
    <p><label for="GradesReceived">Grades received</label> <%= Html.TextBox("GradesReceived", d(Model.GradesReceived)) %></p>
    <p><label for="Notes">Notes</label> <%= Html.TextArea("Notes", Model.Notes) %></p>
    <h4>Contacts</h4>
    <p><input type="hidden" name="ContactRowCount" value="1" />New contact: <input type="text" name="ContactName1" />
       type ID <input type="text" name="ContactTypeID1" />
       phone <input type="text" name="PhoneNumber1" /> ext. <input type="text" name="Extension1" /></p>
    <%-- The first week schedule where the user may add need schedules (ViewData SecurityRights_Schedule). --%>
    <% If adding AndAlso (ViewData("SecurityRights_Schedule") Is Nothing OrElse ViewData("SecurityRights_Schedule").CanAdd) Then Html.RenderAction("ScheduleInfo", New With {.parentid = ViewData("parentId")}) %>
    <input type="submit" value="Save" />
</form>
<%-- The need's contacts, each changed (FamilyServiceNeedContacts/UpdateDetail: id and the line's fields), its details asked
     (ContactDetails) or deleted (DeleteDetail, in place). --%>
<% For Each c As CAREData.FamilyServiceNeedContact In If(ViewData("Contacts"), New List(Of CAREData.FamilyServiceNeedContact)) %>
<form method="post" action="<%= Url.Action("UpdateDetail", "FamilyServiceNeedContacts") %>">
    <input type="hidden" name="id" value="<%= c.ID %>" />
    <p>Contact <%= Html.TextBox("ContactName", c.ContactName, New With {.id = "ContactName_" & c.ID}) %> type ID <%= Html.TextBox("ContactTypeID", c.CommTypeID, New With {.id = "ContactTypeID_" & c.ID}) %>
       phone <%= Html.TextBox("PhoneNumber", c.PhoneNumber, New With {.id = "PhoneNumber_" & c.ID}) %> ext. <%= Html.TextBox("Extension", c.Extension, New With {.id = "Extension_" & c.ID}) %>
       <input type="submit" value="Update contact" /> <button type="submit" data-call formaction="<%= Url.Action("ContactDetails", "FamilyServiceNeed", New With {.id = c.ID, .parentId = Nothing}) %>">Details</button></p>
</form>
<form data-call method="post" action="<%= Url.Action("DeleteDetail", "FamilyServiceNeedContacts", New With {.id = c.ID}) %>"><input type="submit" value="Delete contact" /></form>
<% Next %>
