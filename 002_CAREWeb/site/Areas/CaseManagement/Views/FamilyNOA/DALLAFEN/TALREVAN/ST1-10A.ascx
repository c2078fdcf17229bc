<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<%-- The GAIN coordinator's name and phone start as the agency's (ViewData DefaultGAINCoord, DefaultGAINPhone) where the form has none. --%>
<% If Model IsNot Nothing AndAlso String.IsNullOrEmpty(Model.GainCoordinatorName) Then Model.GainCoordinatorName = ViewData("DefaultGAINCoord")
   If Model IsNot Nothing AndAlso String.IsNullOrEmpty(Model.GainCoordinatorPhoneNo) Then Model.GainCoordinatorPhoneNo = ViewData("DefaultGAINPhone")
   Html.RenderPartial("~/Areas/CaseManagement/Views/FamilyNOA/_ActionForm.ascx", Model) %>
