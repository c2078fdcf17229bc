<%@ Page Title="Schedule Enrollment" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.Schedule)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<% Html.RenderPartial("_Schedule", Model) %>
<p>Weekly hours: regular <%= ViewData("WeeklyHoursRegular") %> (evening/weekend <%= ViewData("EveningWeekendPercentageRegular") %>), vacation <%= ViewData("WeeklyHoursVacation") %> (evening/weekend <%= ViewData("EveningWeekendPercentageVacation") %>)</p>
<p>Certification notes: <%= Html.Encode(ViewData("CertificationNoteRegular")) %> / <%= Html.Encode(ViewData("CertificationNoteVacation")) %></p>
<% Html.RenderAction("List", "ScheduleEnrollment", New With {.parentId = Model.ID, .ScheduleDetailView = If(ViewData("ScheduleDetailView"), 0), .paymentTypeCode = "01"}) %>
<% ' The working copy's rows are saved (SaveAllDetail) once the checks on them pass; the schedule's own values go with each.
   Dim d = Function(v As Date?) If(v.HasValue, v.Value.ToString("MM/dd/yyyy"), "")
   Dim rmr = "{""ScheduleId"":""=" & Model.ID & """,""ChildID"":""=" & Model.ChildID & """,""ProviderID"":""=" & Model.ProviderID & """,""ProviderTypeID"":""=" & If(Model.Provider Is Nothing, 0, Model.Provider.ProviderTypeID) & """,""StartDate"":""=" & d(Model.StartDate) & """,""StopDate"":""=" & d(Model.StopDate) & """,""UseCurrentDate"":""=" & Model.UseCurrentDate & """}"
   Dim check = Function(action As String, rest As String) "{""url"":""" & Url.Action(action, New With {.id = CType(Nothing, Object)}) & """,""get"":true,""with"":" & rmr & rest & "}" %>
<form method="post" action="<%= Url.Action("SaveAllDetail", "Schedule", New With {.id = Model.ID}) %>" data-checks='[<%= String.Join(",", {check("ValidateUniquePrograms", ",""flag"":""isValid"",""ok"":true,""message"":""The schedule&#39;s rows are of more than one program."""), check("ValidateByFamilyNeed", ",""flag"":""isValid"",""ok"":true"), check("ValidateProviderHours", ""), check("ValidateRMRBySchedule", ",""flag"":""boolOverrideRMR"",""allow"":""intRetVal"""), check("ValidateRMRByScheduleSyncRateBook", ",""flag"":""intRetVal"",""allow"":""booRMROverride"",""message"":""A rate of the rate book is above the RMR."""), check("ValidateRMRBySchedule_SetCoPay", ",""flag"":""result"",""ok"":true,""message"":""The co-pay does not keep the rates within the RMR.""")}) %>]'>
    <input type="hidden" name="ScheduleDetailView" value="<%= If(ViewData("ScheduleDetailView"), 0) %>" /><input type="submit" value="Save all changes" />
</form>
<form data-call method="get" action="<%= Url.Action("UpdateHours_Percentage", "Schedule", New With {.id = CType(Nothing, Object), .ScheduleID = Model.ID}) %>"><input type="submit" value="Weekly hours" /></form>
</asp:Content>
