<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Family)" %>
<%-- The parent fields that FamilyController.UpdateParentInformation binds (Add and Show). --%>
<%
    Dim rights = TryCast(ViewData("SubFormSecurity"), Dictionary(Of String, CAREData.SecurityRight))
    Dim Allowed As Func(Of String, Boolean) = Function(name) rights IsNot Nothing AndAlso rights.ContainsKey(name) AndAlso rights(name) IsNot Nothing AndAlso rights(name).CanView
    Dim V As Func(Of String, Object) = Function(name) Model.GetType().GetProperty(name).GetValue(Model, Nothing)
    Dim Pick As Func(Of String, Object, Object, String) =
        Function(name, items, value)
            Dim sb As New System.Text.StringBuilder("<select id=""" & name & """ name=""" & name & """><option value=""""></option>")
            If items IsNot Nothing Then
                For Each i In items
                    sb.Append("<option value=""").Append(i.ID).Append("""").Append(If(value IsNot Nothing AndAlso CStr(value) = CStr(i.ID), " selected=""selected""", "")).Append(">").Append(Html.Encode(i.Name)).Append("</option>")
                Next
            End If
            Return sb.Append("</select>").ToString()
        End Function
%>
<table>
<tr><th></th><th>Primary parent</th><th>Secondary parent</th></tr>
<% For Each f In New String() {"FirstName", "LastName", "HomePhone", "WorkPhone", "WorkPhoneExtension", "CellPhone", "EmailAddress", "GEARSClientID"} %>
<tr><td><%= f %></td>
    <td><%= Html.TextBox("Primary" & f, V("Primary" & f)) %></td>
    <td><%= Html.TextBox("Secondary" & f, V("Secondary" & f)) %></td></tr>
<% Next %>
<tr><td>MiddleName</td><td><%= Html.TextBox("PrimaryMiddleName", Model.PrimaryMiddleName) %></td><td></td></tr>
<% For Each f In New String() {"DOB", "SSN", "AttendanceCode"} %>
<tr><td><%= f %></td>
    <td><% If Allowed("Primary" & f) Then %><%= Html.TextBox("Primary" & f, If(f = "DOB", If(Model.PrimaryDOB.HasValue, Model.PrimaryDOB.Value.ToShortDateString(), ""), V("Primary" & f))) %><% End If %></td>
    <td><% If Allowed("Secondary" & f) Then %><%= Html.TextBox("Secondary" & f, If(f = "DOB", If(Model.SecondaryDOB.HasValue, Model.SecondaryDOB.Value.ToShortDateString(), ""), V("Secondary" & f))) %><% End If %></td></tr>
<% Next %>
<tr><td>Relationship</td><td><%= Pick("PrimaryRelationshipID", ViewData("Relationships"), Model.PrimaryRelationshipID) %></td><td><%= Pick("SecondaryRelationshipID", ViewData("Relationships"), Model.SecondaryRelationshipID) %></td></tr>
<tr><td>Gender</td><td><%= Pick("PrimaryGenderID", ViewData("Genders"), Model.PrimaryGenderID) %></td><td><%= Pick("SecondaryGenderID", ViewData("Genders"), Model.SecondaryGenderID) %></td></tr>
<tr><td>Ethnicity</td><td><%= Pick("PrimaryEthnicityID", ViewData("Ethnicities"), Model.PrimaryEthnicityID) %></td><td><%= Pick("SecondaryEthnicityID", ViewData("Ethnicities"), Model.SecondaryEthnicityID) %></td></tr>
<tr><td>Native language</td><td><%= Pick("PrimaryNativeLanguageID", ViewData("NativeLanguages"), Model.PrimaryNativeLanguageID) %></td><td><%= Pick("SecondaryNativeLanguageID", ViewData("NativeLanguages"), Model.SecondaryNativeLanguageID) %></td></tr>
<tr><td>Billing category</td><td><%= Pick("PrimaryBillingCategoryID", ViewData("BillingCategories"), Model.PrimaryBillingCategoryID) %></td><td><%= Pick("SecondaryBillingCategoryID", ViewData("BillingCategories"), Model.SecondaryBillingCategoryID) %></td></tr>
<tr><td>Education level / marital status</td><td><%= Html.TextBox("PrimaryEducationLevelID", Model.PrimaryEducationLevelID) %> <%= Html.TextBox("PrimaryMaritalStatusID", Model.PrimaryMaritalStatusID) %></td><td></td></tr>
<tr><td>Add to text messages</td><td><%= Html.CheckBox("PrimaryAddSMS", Model.PrimaryAddSMS) %></td><td><%= Html.CheckBox("SecondaryAddSMS", Model.SecondaryAddSMS) %></td></tr>
<tr><td>Active US military</td><td><%= Html.CheckBox("PrimaryActiveUSMilitan", If(Model.PrimaryActiveUSMilitan, False)) %></td><td><%= Html.CheckBox("SecondaryActiveUSMilitan", If(Model.SecondaryActiveUSMilitan, False)) %></td></tr>
<tr><td>Active National Guard</td><td><%= Html.CheckBox("PrimaryActiveNationalGuard", If(Model.PrimaryActiveNationalGuard, False)) %></td><td><%= Html.CheckBox("SecondaryActiveNationalGuard", If(Model.SecondaryActiveNationalGuard, False)) %></td></tr>
<tr><td>Preferred contact by text</td><td><%= Html.CheckBox("PreferredContactType", If(Model.PreferredContactType, False)) %></td><td><%= Html.CheckBox("SecondaryPreferredContactType", If(Model.SecondaryPreferredContactType, False)) %></td></tr>
</table>
