<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.Schedule)" %>
<%-- The fields that ScheduleController.BindModel binds. --%>
<% Dim V = Function(n As String) If(GetType(CAREData.Schedule).GetProperty(n) Is Nothing, Nothing, GetType(CAREData.Schedule).GetProperty(n).GetValue(Model, Nothing)) %>
<% ' The reference number is required where the options say so (RequireRefNumber); the start date is locked where the
   ' family's 8501 lock holds it (HasStartDateLockedBy8501).
   Dim Attributes = Function(f As String) As Object
                        If f = "ReferenceNumber" AndAlso CBool(If(ViewData("RequireRefNumber"), False)) Then Return New With {.data_required = "data-required"}
                        Return If(f = "StartDate" AndAlso CInt(If(ViewData("HasStartDateLockedBy8501"), 0)) <> 0, New With {.readonly = "readonly"}, Nothing)
                    End Function %>
<table>
<% For Each f In {"ChildID", "ProviderID", "ProviderName", "StartDate", "StopDate", "ReferenceNumber", "AgeGroupID", "BillingCategoryID", "ClassroomID", "ScheduleStatusID", "Memo", "ProviderPaymentNotes", "AVS_ECCBReferralNo"} %>
<tr><td><label for="<%= f %>"><%= f %></label></td><td><%= Html.TextBox(f, If(TypeOf V(f) Is Date, CDate(If(V(f), Date.MinValue)).ToString("MM/dd/yyyy"), V(f)), Attributes(f)) %></td></tr>
<% Next %>
<% For Each f In {"Related", "PayEnrolled", "SiblingDiscount", "PayActual", "UseCurrentDate", "PrimaryProvider", "PayFamily", "Premium", "IncludeInProjection", "IncludeInFamilyFee", "SpecialNeedsRMRMultiplier"} %>
<tr><td><label for="<%= f %>"><%= f %></label></td><td><%= Html.CheckBox(f, CBool(V(f))) %></td></tr>
<% Next %>
<tr><td><label for="UpdateChildEnrolledDate">UpdateChildEnrolledDate</label></td><td><%= Html.TextBox("UpdateChildEnrolledDate", "0") %></td></tr>
</table>
