<%@ Page Title="Edit" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Edit <%= Html.Encode(If(ViewData("SetupItemDisplay"), ViewContext.RouteData.Values("controller"))) %></h2>
    <% ' Update takes the row's key by the name the route gives it (id, or childAbsenceID ...; an id in the query string where the route has none).
       Dim values = New RouteValueDictionary(ViewContext.RouteData.Values)
       values("parentId") = If(ViewData("parentId"), values("parentId"))
       If values("id") Is Nothing AndAlso Request.QueryString("id") IsNot Nothing Then values("id") = Request.QueryString("id") %>
    <% Dim checks = If(ViewEngines.Engines.FindPartialView(ViewContext.Controller.ControllerContext, "_Checks").View Is Nothing, "", " data-checks='" & Html.Partial("_Checks").ToString().Trim() & "'") ' as on Add %>
    <form method="post" action="<%= Url.Action("Update", values) %>"<%= checks %>>
        <% Html.RenderPartial("_Fields", Model)
           If ViewEngines.Engines.FindPartialView(ViewContext.Controller.ControllerContext, "_MoreFields").View IsNot Nothing Then Html.RenderPartial("_MoreFields") %>
        <input type="submit" value="Save" />
    </form>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
