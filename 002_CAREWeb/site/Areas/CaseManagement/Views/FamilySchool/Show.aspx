<%@ Page Title="School" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.FamilySchool)" %>
<%-- A parent's school or training with its sub-screens: its contacts (FamilySchoolContact, under the school's ID) and its
     week schedules (FamilySchoolSchedule, by familySchoolID, with the family as parentId). --%>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>School</h2>
    <% Dim fields = New ViewDataDictionary(ViewData)
       fields("FieldsReadOnly") = True
       Html.RenderPartial("_Fields", Model, fields)
       ' The forms' rights (ViewData FormSecurity): Edit, the schedules and their Add are offered only where allowed.
       Dim rights = TryCast(ViewData("FormSecurity"), IDictionary(Of String, CAREData.SecurityRight))
       Dim may = Function(form As String, what As Func(Of CAREData.SecurityRight, Boolean)) rights Is Nothing OrElse Not rights.ContainsKey(form) OrElse what(rights(form)) %>
    <% If Model IsNot Nothing AndAlso Model.ID > 0 Then
           Dim schedules = "?Header=" & Url.Encode(Model.Name) & "&familySchoolID=" & Model.ID & "&parentId=" & Model.FamilyID %>
    <% If may("FamilySchoolForm", Function(r) r.CanEdit) Then %><p><a href="<%= Url.Action("Edit", New With {.id = Model.ID, .parentId = Model.FamilyID}) %>">Edit</a></p><% End If %>
    <h3>Contacts</h3>
    <p><a href="<%= Url.Action("Add", "FamilySchoolContact", New With {.id = Nothing, .parentId = Model.ID}) %>">Add a contact</a></p>
    <% Html.RenderAction("ListContent", "FamilySchoolContact", New With {.id = Nothing, .parentId = Model.ID}) %>
    <% If may("FamilySchoolScheduleForm", Function(r) r.CanView) Then %>
    <h3>Schedules</h3>
    <% If may("FamilySchoolScheduleForm", Function(r) r.CanAdd) Then %><p><a href="<%= Url.Action("Add", "FamilySchoolSchedule") & schedules %>">Add a schedule</a></p><% End If %>
    <%= Html.Action("ListContent", "FamilySchoolSchedule", New With {.id = Nothing, .familySchoolID = Model.ID, .Header = Model.Name, .parentId = Model.FamilyID}) %>
    <% End If %>
    <% End If %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
