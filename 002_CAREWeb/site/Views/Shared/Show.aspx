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
    %>
    <% If id IsNot Nothing AndAlso Not {"", "0"}.Contains(id.ToString()) Then %>
    <p>
        <a href="<%= Url.Action("Edit", New With {.id = id, .parentId = ViewData("parentId")}) %>">Edit</a>
        <form method="post" action="<%= Url.Action("Delete", New With {.id = id, .parentId = ViewData("parentId")}) %>" style="display:inline"><input type="submit" value="Delete" /></form>
    </p>
    <% End If %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
