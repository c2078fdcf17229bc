<%@ Page Title="Edit" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Edit <%= Html.Encode(If(ViewData("SetupItemDisplay"), ViewContext.RouteData.Values("controller"))) %></h2>
    <% ' Update takes the row's key by the name the route gives it (id, or childAbsenceID ...; an id in the query string where the route has none).
       Dim values = New RouteValueDictionary(ViewContext.RouteData.Values)
       values("parentId") = If(ViewData("parentId"), values("parentId"))
       If values("id") Is Nothing AndAlso Request.QueryString("id") IsNot Nothing Then values("id") = Request.QueryString("id") %>
    <form method="post" action="<%= Url.Action("Update", values) %>"<% Html.RenderPartial("_FormChecks") %>>
        <% Html.RenderPartial("_Fields", Model)
           If ViewEngines.Engines.FindPartialView(ViewContext.Controller.ControllerContext, "_MoreFields").View IsNot Nothing Then Html.RenderPartial("_MoreFields") %>
        <input type="submit" value="Save" />
    </form>
    <% ' The record's history (the controller's ViewUpdateActivity, by the record's ID, as Show finds it), opened here.
       Dim key = If(Model Is Nothing, Nothing, If(Model.GetType().GetProperty("ID"), Model.GetType().GetProperties().FirstOrDefault(Function(p) p.Name.EndsWith("ID"))))
       Dim id = If(key Is Nothing, Nothing, key.GetValue(Model, Nothing)) %>
    <% If id IsNot Nothing AndAlso Not TypeOf id Is String AndAlso id.ToString() <> "0" AndAlso ViewContext.Controller.GetType().GetMethod("ViewUpdateActivity") IsNot Nothing Then %>
    <form data-call method="get" action="<%= Url.Action("ViewUpdateActivity", New With {.lngID = id}) %>"><input type="submit" value="History" /></form>
    <% End If %>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
