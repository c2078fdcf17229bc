<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl" %>
<% Html.RenderPartial("~/Areas/CaseManagement/Views/FamilyNOA/_OtherDocumentSelector.ascx", "participant 1") %>
