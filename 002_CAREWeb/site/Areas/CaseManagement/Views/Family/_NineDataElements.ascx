<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Family)" %>
<h3>Nine data elements</h3>
<% Html.RenderPartial("_ReportTab", "NineDataElementsReport DisplayReport FamilyID~" & Model.ID & " EffectiveDate Excludefrom9600?") %>
