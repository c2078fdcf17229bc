<%@ Page Title="Employment" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.FamilyEmployment)" %>
<%-- An employment with its sub-screens: its contacts (FamilyEmploymentContacts) and its week schedules
     (FamilyEmploymentSchedule), both under the employment's ID. --%>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Employment</h2>
    <% Dim fields = New ViewDataDictionary(ViewData)
       fields("FieldsReadOnly") = True
       Html.RenderPartial("_Fields", Model, fields) %>
    <% If Model IsNot Nothing AndAlso Model.ID > 0 Then
           Dim schedules = Url.Action("Add", "FamilyEmploymentSchedule") & "?Header=" & Url.Encode(Model.CompanyName) & "&familyEmploymentID=" & Model.ID %>
    <p><a href="<%= Url.Action("Edit", New With {.id = Model.ID, .parentId = ViewData("parentId")}) %>">Edit</a></p>
    <h3>Contacts</h3>
    <p><a href="<%= Url.Action("Add", "FamilyEmploymentContacts", New With {.id = CType(Nothing, Object), .parentId = Model.ID}) %>">Add a contact</a></p>
    <% Html.RenderAction("ListContent", "FamilyEmploymentContacts", New With {.id = CType(Nothing, Object), .parentId = Model.ID}) %>
    <h3>Schedules</h3>
    <p><a href="<%= schedules %>">Add a schedule</a></p>
    <% Html.RenderAction("ListContent", "FamilyEmploymentSchedule", New With {.id = CType(Nothing, Object), .familyEmploymentID = Model.ID, .Header = Model.CompanyName}) %>
    <% End If %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
