<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Schedule)" %>
<%-- The fields that ScheduleController.BindModel binds. --%>
<% Dim V = Function(n As String) If(GetType(CAREData.Schedule).GetProperty(n) Is Nothing, Nothing, GetType(CAREData.Schedule).GetProperty(n).GetValue(Model, Nothing)) %>
<table>
<% For Each f In {"ChildID", "ProviderID", "ProviderName", "StartDate", "StopDate", "ReferenceNumber", "AgeGroupID", "BillingCategoryID", "ClassroomID", "ScheduleStatusID", "Memo", "ProviderPaymentNotes", "AVS_ECCBReferralNo"} %>
<tr><td><label for="<%= f %>"><%= f %></label></td><td><%= Html.TextBox(f, If(TypeOf V(f) Is Date, CDate(If(V(f), Date.MinValue)).ToString("MM/dd/yyyy"), V(f))) %></td></tr>
<% Next %>
<% For Each f In {"Related", "PayEnrolled", "SiblingDiscount", "PayActual", "UseCurrentDate", "PrimaryProvider", "PayFamily", "Premium", "IncludeInProjection", "IncludeInFamilyFee", "SpecialNeedsRMRMultiplier"} %>
<tr><td><label for="<%= f %>"><%= f %></label></td><td><%= Html.CheckBox(f, CBool(V(f))) %></td></tr>
<% Next %>
<tr><td><label for="UpdateChildEnrolledDate">UpdateChildEnrolledDate</label></td><td><%= Html.TextBox("UpdateChildEnrolledDate", "0") %></td></tr>
</table>
