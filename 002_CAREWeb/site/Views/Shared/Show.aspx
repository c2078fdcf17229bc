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
        ' A record keyed by a token (a rate book's age bracket) is edited through the controller's action that takes it as
        ' TokenID (EditDetailRate), its other parameters from the record, else the request; Delete takes an Integer: none.
        Dim tokenEdit = If(TypeOf id Is String, ViewContext.Controller.GetType().GetMethods().FirstOrDefault(Function(m) m.Name.StartsWith("Edit") AndAlso m.GetParameters().Any(Function(q) q.Name = "TokenID")), Nothing)
        If tokenEdit IsNot Nothing Then
            row = New RouteValueDictionary From {{"TokenID", id}}
            For Each q In tokenEdit.GetParameters().Where(Function(x) x.Name <> "TokenID")
                row(q.Name) = If(Model.GetType().GetProperty(q.Name) IsNot Nothing, Model.GetType().GetProperty(q.Name).GetValue(Model, Nothing), Request(q.Name))
            Next
        End If
    %>
    <% If id IsNot Nothing AndAlso Not {"", "0"}.Contains(id.ToString()) Then %>
    <p>
        <% If (tokenEdit IsNot Nothing OrElse Not TypeOf id Is String) AndAlso CInt(If(ViewData("HasEditRights"), 1)) <> 0 Then %><a href="<%= Url.Action(If(tokenEdit?.Name, "Edit"), row) %>">Edit</a><% End If %>
        <% If Not TypeOf id Is String Then %><form data-call method="post" action="<%= Url.Action("Delete", row) %>" style="display:inline"><input type="submit" value="Delete" /></form><% End If %>
        <%-- The record's history (the controller's ViewUpdateActivity, by the record's ID), opened here. --%>
        <% If Not TypeOf id Is String AndAlso ViewContext.Controller.GetType().GetMethod("ViewUpdateActivity") IsNot Nothing Then %><form data-call method="get" action="<%= Url.Action("ViewUpdateActivity", New With {.lngID = id}) %>" style="display:inline"><input type="submit" value="History" /></form><% End If %>
    </p>
    <% End If %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
