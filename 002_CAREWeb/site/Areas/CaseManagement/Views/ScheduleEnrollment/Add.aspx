<%@ Page Title="New schedule row" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of CAREData.ScheduleDetailTemp)" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<%-- The row's fields, as ScheduleEnrollmentController.BindModel binds them; a value the controller puts into ViewData
     (PaymentTypeID, from the route's payment type code) starts the field. --%>
<h2>New schedule row (schedule <%= ViewData("parentId") %>, payment type <%= ViewData("PaymentTypeCode") %>)</h2>
<% Dim V = Function(n As String) GetType(CAREData.ScheduleDetailTemp).GetProperty(n).GetValue(Model, Nothing) %>
<form method="post" action="<%= Url.RouteUrl("ScheduleEnrollment", New With {.parentId = ViewData("parentId"), .ScheduleDetailView = If(ViewData("ScheduleDetailView"), 0), .action = "Create", .paymentTypeCode = ViewData("PaymentTypeCode")}) %>">
<%= Html.Hidden("ScheduleID", ViewData("parentId")) %>
<table>
<% ' The rates fill from the chosen rate book row's rates for the rate type and ages (RateBookDetailRate), once all four have a value.
   Dim RateFill = Function(f As String) If({"FullTimeRate", "PartTimeRate", "FullFeeRate"}.Contains(f), New Dictionary(Of String, Object) From {{"data-get", "data-get"}, {"data-key", f},
       {"data-fill", Url.Action("RateBookDetailRate", "ScheduleEnrollment", New With {.parentId = Nothing, .ScheduleDetailView = Nothing, .paymentTypeCode = Nothing})},
       {"data-on", "RateBookDetailID RateTypeID StartAge StopAge"}, {"data-when", "RateBookDetailID RateTypeID StartAge StopAge"}, {"data-with", "{""RatetypeID"":""RateTypeID""}"}}, New Dictionary(Of String, Object))
   For Each f In {"PaymentTypeID", "ProgramID", "RateTypeID", "StartTime", "StopTime", "Hours", "WeeklyHours", "FullTimeRate", "PartTimeRate", "FullTimeCoPay", "PartTimeCoPay", "FullFeeRate", "RateBookDetailID", "FullFeeRateBookDetailID"} %>
<%  ' The program starts as that of the schedule's rows (ChildLevelProgramID), else the child's default (DefaultProgram); it is left out where its custom property hides it (ProgramVisibility_CustomProp).
    If f = "ProgramID" AndAlso Not CBool(If(ViewData("ProgramVisibility_CustomProp"), True)) Then Continue For
    Dim start = If(f = "ProgramID" AndAlso V(f) Is Nothing, If(CInt(If(ViewData("ChildLevelProgramID"), 0)) <> 0, ViewData("ChildLevelProgramID"), ViewData("DefaultProgram")), V(f)) %>
<tr><td><label for="<%= f %>"><%= f %></label></td><td><%= Html.TextBox(f, If(ViewData(f), start), RateFill(f)) %></td></tr>
<% Next %>
<% For Each f In {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Variable", "Evening", "Weekend", "Breakfast", "Lunch", "Snack", "Dinner", "FixedFee"} %>
<tr><td><label for="<%= f %>"><%= f %></label></td><td><%= Html.CheckBox(f, CBool(If(V(f), False))) %></td></tr>
<% Next %>
</table>
<p><label for="StartAge">Rate book row's ages</label> <input type="text" id="StartAge" name="StartAge" /> <label for="StopAge">to</label> <input type="text" id="StopAge" name="StopAge" />
   <label for="ProgramFamilyFeeSchedule">Program's family fee schedule</label> <input type="text" id="ProgramFamilyFeeSchedule" readonly="readonly" data-fill="<%= Url.Action("ProgramFamilyFeeSchedule", "Schedule", New With {.id = Nothing}) %>" data-get="data-get" data-on="ProgramID" data-key="familyFeeSchedule" /></p>
<input type="submit" value="Save" />
</form>
</asp:Content>
