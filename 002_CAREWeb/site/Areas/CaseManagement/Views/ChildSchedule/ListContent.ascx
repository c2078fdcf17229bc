<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The child's schedules on the shared list; its Show and Delete take the child's family (familyID) with the row's ID. --%>
<% Dim rows = CType(Model, IEnumerable(Of CAREData.Schedule))
   If rows IsNot Nothing AndAlso rows.Any() Then ViewContext.RouteData.Values("familyID") = rows.First().Child.FamilyID
   Html.RenderPartial("~/Views/Shared/ListContent.ascx", Model) %>
<form data-call method="get" action="<%= Url.Action("CompanyLookUp", "ChildSchedule") %>"><input type="submit" value="Company look-up" /></form>
