<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The form of a provider reminder or a schedule compliance record: its fields (the shared _Fields) and the values
     its Create and Update read besides them, SubmitFromAdd (True from Add) and SelectTasks. --%>
<% Dim isAdd = Model Is Nothing OrElse CInt(Model.ID) = 0 %>
<h2><%= If(isAdd, "Add", "Edit") %> <%= Html.Encode(ViewContext.RouteData.Values("controller")) %></h2>
<form method="post" action="<%= If(isAdd, Url.Action("Create", New With {.parentId = ViewData("parentId")}), Url.Action("Update", New With {.id = Model.ID, .parentId = ViewData("parentId")})) %>">
    <% ' The due date is required where the option says so (RequireDueDate).
       If CInt(If(ViewData("RequireDueDate"), 0)) = 1 Then ViewData("FieldAttributes_DueDate") = New Dictionary(Of String, Object) From {{"data-required", "data-required"}}
       Html.RenderPartial("_Fields", Model) %>
    <%= Html.Hidden("SubmitFromAdd", isAdd.ToString()) %>
    <label for="SelectTasks">SelectTasks</label> <%= Html.TextBox("SelectTasks", ViewData("SelectTasks")) %>
    <input type="submit" value="Save" />
</form>
<% Html.RenderPartial("_ComplianceEntryBox") %>
