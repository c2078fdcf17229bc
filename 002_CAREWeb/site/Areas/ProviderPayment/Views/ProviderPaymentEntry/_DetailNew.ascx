<%@ Control Language="VB" Inherits="System.Web.Mvc.ViewUserControl(Of CAREData.ProviderPaymentEntry)" %>
<% If ViewData("Errors") IsNot Nothing Then %><p class="notice"><%= Html.Encode(ViewData("Errors")) %></p><% End If %>
<% Dim editing = ViewData("Mode") = "Edit" %>
<% Dim options = Function(items As IEnumerable, selected As Object) String.Concat(From i In items Select "<option value=""" & Html.AttributeEncode(i.ID) & """" & If(Object.Equals(i.ID, selected), " selected=""selected""", "") & ">" & Html.Encode(i.Name) & "</option>") %>
<form data-call method="post" action="<%= If(editing, Url.Action("UpdateDetail", New With {.id = Model.ID}), Url.Action("CreateDetail")) %>">
    <input type="hidden" name="ChildID" value="<%= Model.ChildID %>" /><input type="hidden" name="ProviderID" value="<%= Model.ProviderID %>" />
    <label>Start date <input type="text" name="StartDate" value="<%= Model.StartDate.ToShortDateString() %>" /></label>
    <label>Stop date <input type="text" name="StopDate" value="<%= Model.StopDate.ToShortDateString() %>" /></label>
    <label>Program <select name="ProgramID"><%= options(If(ViewData("Programs"), New List(Of CAREData.Program)), Model.ProgramID) %></select></label>
    <label>Schedule <%= Html.DropDownList("ScheduleID", CType(ViewData("Schedules_Display"), IEnumerable(Of SelectListItem)), "") %></label>
    <label>Schedule detail <%= Html.DropDownList("ScheduleDetailID", CType(ViewData("ScheduleDetails_Display"), IEnumerable(Of SelectListItem)), "") %></label>
    <label>Payment type <select name="PaymentTypeID"><%= options(ViewData("PaymentTypes"), Model.PaymentTypeID) %></select></label>
    <label>Rate type <select name="RateTypeID"><%= options(ViewData("RateTypes"), Model.RateTypeID) %></select></label>
    <label>Care time <select name="CareTimeID"><%= options(ViewData("CareTimes"), Model.CareTimeID) %></select></label>
    <label>Rate <input type="text" name="Rate" value="<%= Model.Rate %>" /></label>
    <label>Units <input type="text" name="Units" value="<%= Model.Units %>" /></label>
    <% If editing Then %><label>Total <input type="text" name="Total" value="<%= Model.Total %>" /></label><% End If %>
    <% For Each flag In New Dictionary(Of String, Boolean) From {{"Evening", Model.Evening}, {"Weekend", Model.Weekend}, {"Breakfast", Model.Breakfast}, {"Lunch", Model.Lunch}, {"Snack", Model.Snack}, {"Dinner", Model.Dinner}} %>
    <label><%= Html.CheckBox(flag.Key, flag.Value) %> <%= flag.Key %></label>
    <% Next %>
    <label>Notes <input type="text" name="Notes" value="<%= Html.AttributeEncode(Model.Notes) %>" /></label>
    <input type="submit" value="Save" />
</form>
