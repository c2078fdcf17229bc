<%@ Page Title="Employment" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.FamilyEmployment)" %>
<%-- An employment with its sub-screens: its contacts (FamilyEmploymentContacts) and its week schedules
     (FamilyEmploymentSchedule), both under the employment's ID. --%>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Employment</h2>
    <% Dim fields = New ViewDataDictionary(ViewData)
       fields("FieldsReadOnly") = True
       Html.RenderPartial("_Fields", Model, fields)
       ' The forms' rights (ViewData FormSecurity): Edit, the schedules and their Add are offered only where allowed.
       Dim rights = TryCast(ViewData("FormSecurity"), IDictionary(Of String, CAREData.SecurityRight))
       Dim may = Function(form As String, what As Func(Of CAREData.SecurityRight, Boolean)) rights Is Nothing OrElse Not rights.ContainsKey(form) OrElse what(rights(form)) %>
    <% If Model IsNot Nothing AndAlso Model.ID > 0 Then
           Dim schedules = Url.Action("Add", "FamilyEmploymentSchedule") & "?Header=" & Url.Encode(Model.CompanyName) & "&familyEmploymentID=" & Model.ID %>
    <% If may("FamilyEmploymentForm", Function(r) r.CanEdit) Then %><p><a href="<%= Url.Action("Edit", New With {.id = Model.ID, .parentId = ViewData("parentId")}) %>">Edit</a></p><% End If %>
    <h3>Contacts</h3>
    <p><a href="<%= Url.Action("Add", "FamilyEmploymentContacts", New With {.id = Nothing, .parentId = Model.ID}) %>">Add a contact</a></p>
    <% Html.RenderAction("ListContent", "FamilyEmploymentContacts", New With {.id = Nothing, .parentId = Model.ID}) %>
    <% If may("FamilyEmploymentScheduleForm", Function(r) r.CanView) Then %>
    <h3>Schedules</h3>
    <% If may("FamilyEmploymentScheduleForm", Function(r) r.CanAdd) Then %><p><a href="<%= schedules %>">Add a schedule</a></p><% End If %>
    <% Html.RenderAction("ListContent", "FamilyEmploymentSchedule", New With {.id = Nothing, .familyEmploymentID = Model.ID, .Header = Model.CompanyName}) %>
    <% End If %>
    <% End If %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
