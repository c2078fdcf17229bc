<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The shared fields; on Add the income starts under its income/fee record (parentId, the route's record); the family
     member's name is filled from the member picked (ReturnFamilyMemberName). --%>
<% ViewData("FieldAttributes_FamilyMemberName") = New Dictionary(Of String, Object) From {{"data-fill", Url.Action("ReturnFamilyMemberName")}, {"data-on", "FamilyMemberID"}, {"data-get", "data-get"}}
   If Model IsNot Nothing AndAlso CInt(If(Model.FamilyIncomeFeeHistoryID, 0)) = 0 AndAlso CInt(If(ViewData("parentId"), 0)) > 0 Then Model.FamilyIncomeFeeHistoryID = CInt(ViewData("parentId"))
   Html.RenderPartial("~/Views/Shared/_Fields.ascx", Model) %>
