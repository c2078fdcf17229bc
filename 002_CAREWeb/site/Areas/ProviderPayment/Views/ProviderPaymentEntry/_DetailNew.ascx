<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.ProviderPaymentEntry)" %>
<% If ViewData("Errors") IsNot Nothing Then %><p class="notice"><%= Html.Encode(ViewData("Errors")) %></p><% End If %>
<% ' The schedules' provider payment notes. %>
<% For Each n In If(TryCast(ViewData("ppNotes_Display"), IEnumerable), New Object() {}) %><% If n.Text <> "" Then %><p class="notice">Schedule <%= n.Value %>: <%= Html.Encode(n.Text) %></p><% End If %><% Next %>
<% Dim editing = ViewData("Mode") = "Edit" %>
<% Dim options = Function(items As IEnumerable, selected As Object) String.Concat(From i In items Select "<option value=""" & Html.AttributeEncode(i.ID) & """" & If(Object.Equals(i.ID, selected), " selected=""selected""", "") & ">" & Html.Encode(i.Name) & "</option>") %>
<% ' Before a save: the rate within the RMR, the units within what the period allows.
   Dim checks = New Object() {New With {.url = Url.Action("ValidateRMR"), .flag = "RMRValid", .ok = True, .says = "RMRMsg", .[with] = New Dictionary(Of String, String) From {{"EveningWeekendPercent", "=" & If(ViewData("EveningWeekendPercent"), 0)}}, .message = "The rate is over the Regional Market Rate."},
       New With {.url = Url.Action("ValidateRateTypeUnits"), .[get] = True, .flag = "isValid", .ok = True, .message = "The units are more than the period allows for this rate type."}}
   Dim ask = Function(action As String, fields As String, key As String, more As String) String.Format("data-fill=""{0}"" data-on=""{1}""{2}{3}", Url.Action(action), fields, If(key Is Nothing, "", " data-key=""" & key & """"), more) %>
<form data-call method="post" action="<%= If(editing, Url.Action("UpdateDetail", New With {.id = Model.ID}), Url.Action("CreateDetail")) %>" <% Html.RenderPartial("_FormRules") %> data-checks="<%= Html.AttributeEncode(Newtonsoft.Json.JsonConvert.SerializeObject(checks)) %>">
    <input type="hidden" name="ChildID" value="<%= Model.ChildID %>" /><input type="hidden" name="ProviderID" value="<%= Model.ProviderID %>" />
    <label>Start date <input type="text" name="StartDate" value="<%= Model.StartDate.ToShortDateString() %>" <%= ask("PopulateStartAndStopDate", "ScheduleID", "StartDate", " data-when=""ScheduleID""") %> /></label>
    <label>Stop date <input type="text" name="StopDate" value="<%= Model.StopDate.ToShortDateString() %>" <%= ask("PopulateStartAndStopDate", "ScheduleID", "StopDate", " data-when=""ScheduleID""") %> /></label>
    <label>Program <select name="ProgramID"><%= options(If(ViewData("Programs"), New List(Of CAREData.Program)), Model.ProgramID) %></select></label>
    <label>Schedule <%= Html.DropDownList("ScheduleID", CType(ViewData("Schedules_Display"), IEnumerable(Of SelectListItem)), "", New With {.data_fill = Url.Action("PopulateSchedule"), .data_on = "StartDate StopDate", .data_key = "schedList"}) %></label>
    <label>Schedule detail <%= Html.DropDownList("ScheduleDetailID", CType(ViewData("ScheduleDetails_Display"), IEnumerable(Of SelectListItem)), "", New With {.data_fill = Url.Action("PopulateScheduleDetailList"), .data_on = "ScheduleID"}) %></label>
    <label>Payment type <select name="PaymentTypeID"><%= options(ViewData("PaymentTypes"), Model.PaymentTypeID) %></select></label>
    <label>Rate type <select name="RateTypeID"><%= options(ViewData("RateTypes"), Model.RateTypeID) %></select></label>
    <label>Care time <select name="CareTimeID"><%= options(ViewData("CareTimes"), Model.CareTimeID) %></select></label>
    <label>Rate <input type="text" name="Rate" value="<%= Model.Rate %>" /></label>
    <label>Units <input type="text" name="Units" value="<%= Model.Units %>" /></label>
    <% Dim total = ask("RecalcTotal", "Rate Units", "total", " data-get data-with='{""Unit"":""Units""}'") %>
    <% If editing Then %><label>Total <input type="text" name="Total" value="<%= Model.Total %>" <%= total %> /></label><% Else %>Total <span class="total" <%= total %>></span><% End If %>
    <% For Each flag In New Dictionary(Of String, Boolean) From {{"Evening", Model.Evening}, {"Weekend", Model.Weekend}, {"Breakfast", Model.Breakfast}, {"Lunch", Model.Lunch}, {"Snack", Model.Snack}, {"Dinner", Model.Dinner}} %>
    <% ' Evening and weekend pay: left out without the right to view it, shown as it stands without the right to edit it.
       Dim ew = flag.Key = "Evening" OrElse flag.Key = "Weekend"
       If ew AndAlso Not (CBool(If(ViewData("AllowView_EveningWeekend"), True)) AndAlso CBool(If(ViewData("AllowEdit_EveningWeekend"), True))) Then %>
    <input type="hidden" name="<%= flag.Key %>" value="<%= flag.Value %>" /><% If CBool(If(ViewData("AllowView_EveningWeekend"), True)) Then %><%= flag.Key %>: <%= If(flag.Value, "Yes", "No") %><% End If %>
    <% Else %><label><%= Html.CheckBox(flag.Key, flag.Value) %> <%= flag.Key %></label><% End If %>
    <% Next %>
    <label>Notes <input type="text" name="Notes" value="<%= Html.AttributeEncode(Model.Notes) %>" /></label>
    <input type="submit" value="Save" />
</form>
