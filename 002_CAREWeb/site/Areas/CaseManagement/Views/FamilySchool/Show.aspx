<%@ Page Title="School" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.FamilySchool)" %>
<%-- A parent's school or training with its sub-screens: its contacts (FamilySchoolContact, under the school's ID) and its
     week schedules (FamilySchoolSchedule, by familySchoolID, with the family as parentId). --%>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>School</h2>
    <% Dim fields = New ViewDataDictionary(ViewData)
       fields("FieldsReadOnly") = True
       Html.RenderPartial("_Fields", Model, fields) %>
    <% If Model IsNot Nothing AndAlso Model.ID > 0 Then
           Dim schedules = "?Header=" & Url.Encode(Model.Name) & "&familySchoolID=" & Model.ID & "&parentId=" & Model.FamilyID %>
    <p><a href="<%= Url.Action("Edit", New With {.id = Model.ID, .parentId = Model.FamilyID}) %>">Edit</a></p>
    <h3>Contacts</h3>
    <p><a href="<%= Url.Action("Add", "FamilySchoolContact", New With {.id = CType(Nothing, Object), .parentId = Model.ID}) %>">Add a contact</a></p>
    <% Html.RenderAction("ListContent", "FamilySchoolContact", New With {.id = CType(Nothing, Object), .parentId = Model.ID}) %>
    <h3>Schedules</h3>
    <p><a href="<%= Url.Action("Add", "FamilySchoolSchedule") & schedules %>">Add a schedule</a></p>
    <%= Html.Action("ListContent", "FamilySchoolSchedule", New With {.id = CType(Nothing, Object), .familySchoolID = Model.ID, .Header = Model.Name, .parentId = Model.FamilyID}) %>
    <% End If %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
