<%@ Page Title="Setup" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%-- A setup screen: its name (SetupItemDisplay), an Add link and its list, rendered in place; a screen
         whose rows belong to a parent record (a school's hours, a specialist's worker numbers) takes ?parentId=. --%>
    <% Dim parentId As Integer : Integer.TryParse(Request.QueryString("parentId"), parentId) %>
    <h2><%= Html.Encode(ViewData("SetupItemDisplay")) %></h2>
    <p><a href="<%= Url.Action("Add", New With {.parentId = parentId}) %>">Add <%= Html.Encode(ViewData("SetupItemDisplay")) %></a></p>
    <% If ViewContext.Controller.GetType().GetMethod("ShowSearch") IsNot Nothing Then Html.RenderPartial("_Search") %>
    <% ' The list: the screen's own paged list where it has one of the parent alone (HolidayListContent), else ListContent.
       Dim own = CStr(ViewContext.RouteData.Values("controller")) & "ListContent"
       Dim paged = ViewContext.Controller.GetType().GetMethods().Any(Function(m) m.Name = own AndAlso m.GetParameters().All(Function(q) q.Name = "parentId"))
       Html.RenderAction(If(paged, own, "ListContent"), New With {.parentId = parentId}) %>
    <%
        ' The screen's other views: its list by effective date, its copy criteria, the holiday selector, the track copy.
        For Each other In ViewContext.Controller.GetType().GetMethods().Select(Function(m) m.Name).Distinct().Where(Function(n) n = "ListByEffectiveDate" OrElse n = "HolidaySelector" OrElse n = "Copy" OrElse (n.StartsWith("Copy") AndAlso n.EndsWith("Criteria")))
            Dim form = New ViewDataDictionary(ViewData)
            form("FormAction") = other
            form("FormMethod") = "get"
            form("FormCall") = other = "Copy" ' the track copy's criteria are a fragment, opened in place
            Html.RenderPartial("_ActionForm", Nothing, form)
        Next
        ' A screen's further forms (its folder's _MoreForms).
        If ViewEngines.Engines.FindPartialView(ViewContext.Controller.ControllerContext, "_MoreForms").View IsNot Nothing Then Html.RenderPartial("_MoreForms")
    %>
</asp:Content>
