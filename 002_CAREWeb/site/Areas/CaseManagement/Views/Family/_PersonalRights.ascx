<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Family)" %>
<h3>Personal rights</h3>
<% Html.RenderPartial("_ReportTab", "PersonalRightsReport DisplayReport FamilyID~" & Model.ID & " DivisionID~0 ProviderID~0 ChildID~0 AgencyOwnedCenter~2 StartDate StopDate") %>
