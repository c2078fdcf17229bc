<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Child)" %>
<%-- The general-information fields that ChildController.UpdateChildInformation binds. --%>
<% Dim L = Function(key As String, selected As Object) New SelectList(If(ViewData(key), New List(Of Object)), "ID", "Name", selected) %>
<% Dim V = Function(n As String) GetType(CAREData.Child).GetProperty(n).GetValue(Model, Nothing) %>
<table>
<% For Each f In {"FirstName", "MiddleName", "LastName", "CaseNumber", "SecondaryID", "GEARSClientID", "SSN", "AVS_StateID", "AVS_PersonID"} %>
<%  ' An empty case number starts as the family's where the options give it (ChildGetsFamilyCaseNumber, else DefaultCaseNumber). %>
<tr><td><label for="<%= f %>"><%= f %></label></td><td><%= Html.TextBox(f, If(f = "CaseNumber" AndAlso String.IsNullOrEmpty(V(f)), If(ViewData("ChildGetsFamilyCaseNumber"), ViewData("DefaultCaseNumber")), V(f))) %></td></tr>
<% Next %>
<% For Each f In {"BirthDate", "FirstEnrolled", "TermDate"} %>
<tr><td><label for="<%= f %>"><%= f %></label></td><td><%= Html.TextBox(f, If(V(f) Is Nothing, "", CDate(V(f)).ToString("MM/dd/yyyy"))) %></td></tr>
<% Next %>
<% ' The age as of the fiscal year shows where the controller says so (ShowFiscalInfo: frmChild's Dec2Age is visible). %>
<% If CBool(If(ViewData("ShowFiscalInfo"), False)) Then %>
<tr><td>Age</td><td><span data-fill="<%= Url.Action("UpdateAgeBasedOnFiscalDate", "Child") %>" data-on="BirthDate" data-get data-key="fiscalAge"><%= ViewData("AgeBasedOnFiscalYear") %></span> <span data-fill="<%= Url.Action("UpdateAgeBasedOnFiscalDate", "Child") %>" data-on="BirthDate" data-get data-key="fiscalYearCaption"><%= Html.Encode(ViewData("FiscalYearCaption")) %></span></td></tr>
<% End If %>
<tr><td>GenderID</td><td><%= Html.DropDownList("GenderID", L("Genders", Model.GenderID), "") %></td></tr>
<tr><td>EthnicityID</td><td><%= Html.DropDownList("EthnicityID", L("Ethnicities", Model.EthnicityID), "") %></td></tr>
<tr><td>NativeLanguageID</td><td><%= Html.DropDownList("NativeLanguageID", L("NativeLanguages", Model.NativeLanguageID), "") %></td></tr>
<tr><td>GradeLevelID</td><td><%= Html.DropDownList("GradeLevelID", L("GradeLevel", Model.GradeLevelID), "") %></td></tr>
<tr><td>TerminationReasonID</td><td><%= Html.DropDownList("TerminationReasonID", L("TerminationReasons", Model.TerminationReasonID), "") %></td></tr>
<% For Each f In {"ConcurrentCare", "GuardianChild", "Exclude9600", "ExcludeFromFoodProgram", "FosterChild"} %>
<tr><td><label for="<%= f %>"><%= f %></label></td><td><%= Html.CheckBox(f, CBool(V(f))) %></td></tr>
<% Next %>
</table>
