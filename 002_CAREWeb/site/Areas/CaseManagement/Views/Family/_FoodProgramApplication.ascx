<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Family)" %>
<h3>Food program application</h3>
<% Html.RenderPartial("_ReportTab", "FoodProgramApplicationReport DisplayReport FamilyID~" & Model.ID & " EffectiveDate DivisionID~0 ChildID~0 ProviderID~0 ClassroomID~0 CalledForm~" & CStr(ViewData("CalledForm")) & " ExcludeNoIncomeFamilies?") %>
