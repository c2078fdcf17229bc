<%@ Page Title="Show" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2><%= Html.Encode(If(ViewData("SetupItemDisplay"), ViewContext.RouteData.Values("controller"))) %></h2>
    <%
        Dim fields = New ViewDataDictionary(ViewData)
        fields("FieldsReadOnly") = True
        Html.RenderPartial("_Fields", Model, fields)
        ' The record's id: its ID property, else the first property named ...ID (list items such as ProgramID).
        Dim key = If(Model Is Nothing, Nothing, If(Model.GetType().GetProperty("ID"), Model.GetType().GetProperties().FirstOrDefault(Function(p) p.Name.EndsWith("ID"))))
        Dim id = If(key Is Nothing, Nothing, key.GetValue(Model, Nothing))
        ' Edit and Delete take the key by the name the controller's Edit takes it (childAbsenceID ...), else id.
        Dim keyParam = CStr(ViewContext.RouteData.Values("controller")) & "ID"
        If Not ViewContext.Controller.GetType().GetMethods().Any(Function(m) m.Name = "Edit" AndAlso m.GetParameters().Any(Function(q) String.Equals(q.Name, keyParam, StringComparison.OrdinalIgnoreCase))) Then keyParam = "id"
        Dim row = New RouteValueDictionary From {{keyParam, id}, {"parentId", ViewData("parentId")}}
    %>
    <% If id IsNot Nothing AndAlso Not {"", "0"}.Contains(id.ToString()) Then %>
    <p>
        <a href="<%= Url.Action("Edit", row) %>">Edit</a>
        <form data-call method="post" action="<%= Url.Action("Delete", row) %>" style="display:inline"><input type="submit" value="Delete" /></form>
    </p>
    <% End If %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
