<%@ Page Title="Classroom" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Classroom)" %>
<%-- A classroom with its listings (its teachers and log notes, each under the classroom's ID), unless the
     controller's Create/Update set TempData "IncludeListings" to False. --%>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Classroom</h2>
    <% Dim fields = New ViewDataDictionary(ViewData)
       fields("FieldsReadOnly") = True
       Html.RenderPartial("_Fields", Model, fields) %>
    <% If Model IsNot Nothing AndAlso Model.ID > 0 Then %>
    <p><a href="<%= Url.Action("Edit", New With {.id = Model.ID, .parentId = ViewData("parentId")}) %>">Edit</a></p>
    <% If Not Object.Equals(TempData("IncludeListings"), False) Then
           For Each listing In {"ProviderClassroomTeacher", "ProviderClassroomLogNote"} %>
    <h3><%= If(listing.EndsWith("Teacher"), "Teachers", "Log notes") %></h3>
    <p><a href="<%= Url.Action("Add", listing, New With {.id = Nothing, .parentId = Model.ID}) %>">Add</a></p>
    <% Html.RenderAction("ListContent", listing, New With {.id = Nothing, .parentId = Model.ID}) %>
    <% If listing.EndsWith("Teacher") AndAlso Model.tblClassroomTeachers.Count > 0 Then %>
    <form data-call method="get" action="<%= Url.Action("TeacherSchedule", listing, New With {.id = Nothing, .parentId = Nothing}) %>">
        <select name="id"><% For Each t In Model.tblClassroomTeachers %><option value="<%= t.ID %>"><%= Html.Encode(t.FirstName & " " & t.LastName) %></option><% Next %></select>
        <input type="submit" value="Teacher's schedule" />
    </form>
    <% End If %>
    <%     Next
       End If
   End If %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
