<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Family)" %>
<h3>Enrollment</h3>
<% Html.RenderPartial("_ReportTab", "NonSubsidizedEnrollmentReport DisplayReport FamilyID~" & Model.ID & " EffectiveDate") %>
