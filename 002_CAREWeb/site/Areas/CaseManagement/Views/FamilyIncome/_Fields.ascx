<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The shared fields; on Add the income starts under its income/fee record (parentId, the route's record). --%>
<% If Model IsNot Nothing AndAlso CInt(If(Model.FamilyIncomeFeeHistoryID, 0)) = 0 AndAlso CInt(If(ViewData("parentId"), 0)) > 0 Then Model.FamilyIncomeFeeHistoryID = CInt(ViewData("parentId"))
   Html.RenderPartial("~/Views/Shared/_Fields.ascx", Model) %>
