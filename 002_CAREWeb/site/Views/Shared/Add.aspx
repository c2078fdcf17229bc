<%@ Page Title="Add" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Add <%= Html.Encode(If(ViewData("SetupItemDisplay"), ViewContext.RouteData.Values("controller"))) %></h2>
    <% ' The checks that the save depends on (care.js), where the screen's folder names them in its _Checks.
       Dim checks = If(ViewEngines.Engines.FindPartialView(ViewContext.Controller.ControllerContext, "_Checks").View Is Nothing, "", " data-checks='" & Html.Partial("_Checks").ToString().Trim() & "'") %>
    <form method="post" action="<%= Url.Action("Create", New With {.parentId = ViewData("parentId")}) %>"<%= checks %>>
        <%
            ' An Add that renders no record (AddVacationTemplate) shows a blank one of the controller's entity type.
            Dim record = Model
            Dim t = ViewContext.Controller.GetType()
            Do Until record IsNot Nothing OrElse t Is Nothing OrElse (t.IsGenericType AndAlso t.Name.StartsWith("EntityListController"))
                t = t.BaseType
            Loop
            If record Is Nothing AndAlso t IsNot Nothing Then record = Activator.CreateInstance(t.GetGenericArguments()(0))
            Html.RenderPartial("_Fields", record)
            ' A screen's fields that its form posts beside the record's own (its folder's _MoreFields).
            If ViewEngines.Engines.FindPartialView(ViewContext.Controller.ControllerContext, "_MoreFields").View IsNot Nothing Then Html.RenderPartial("_MoreFields")
        %>
        <input type="submit" value="Save" />
    </form>
    <% Html.RenderPartial("_BackLink") %>
</asp:Content>
