<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.User)" %>
<p><label for="Logon">Logon</label> <%= Html.TextBox("Logon", Model.Logon) %>
   <label for="Email">Email</label> <%= Html.TextBox("Email", Model.Email) %></p>
<p><label for="FirstName">First name</label> <%= Html.TextBox("FirstName", Model.FirstName) %>
   <label for="LastName">Last name</label> <%= Html.TextBox("LastName", Model.LastName) %></p>
<p><label for="GroupID">Group</label> <%= Html.DropDownList("GroupID", New SelectList(CType(ViewData("Groups"), SelectList).Items, "ID", "Name", Model.GroupID)) %>
   <label for="DivisionID">Division</label> <%= Html.DropDownList("DivisionID", New SelectList(CType(ViewData("Divisions"), SelectList).Items, "ID", "Name", Model.DivisionID)) %>
   <label><%= Html.CheckBox("DivisionAdmin", Model.DivisionAdmin) %> Division administrator</label></p>
<p><label for="PasswordExpirationDays">Password expiration days</label> <%= Html.TextBox("PasswordExpirationDays", If(ViewData("Mode") = "Add" AndAlso ViewData("PswdChangeDays") IsNot Nothing, ViewData("PswdChangeDays"), Model.PasswordExpirationDays)) %>
   <label><%= Html.CheckBox("ForcePasswordChange", Model.ForcePasswordChange) %> Force password change</label>
   <label><%= Html.CheckBox("Inactive", Model.Inactive) %> Inactive</label>
   <label><%= Html.CheckBox("SMSCaseloadOnly", If(Model.SMSCaseloadOnly, False)) %> Texts for own caseload only</label></p>
