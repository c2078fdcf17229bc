<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Family)" %>
<h3>9600 application</h3>
<% Html.RenderPartial("_ReportTab", "MELRATIA9600Report DisplayReport FamilyID~" & Model.ID & " EffectiveDate ApplicationType PrintAddress~" & CStr(ViewData("DefaultFamilyAddress")) & " SectionVIIEligibilityStatus PrintBasicInfoOnly? ExcludePrivateScheduleHours?") %>
