<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Family)" %>
<h3>9600 application</h3>
<p><%= Html.ActionLink("9600 queue", "MELRATIA9600Queue", "Family", New With {.Area = "CaseManagement", .id = Model.ID}, Nothing) %></p>
<% Html.RenderPartial("_ReportTab", "MELRATIA9600Report DisplayReport FamilyID~" & Model.ID & " EffectiveDate ApplicationType PrintAddress~" & CStr(ViewData("DefaultFamilyAddress")) & " SectionVIIEligibilityStatus PrintBasicInfoOnly? ExcludePrivateScheduleHours?") %>
