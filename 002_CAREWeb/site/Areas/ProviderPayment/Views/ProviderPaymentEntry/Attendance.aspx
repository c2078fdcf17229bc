<%@ Page Title="Attendance" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage(Of List(Of CAREData.AttendanceHistoryDisplay))" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Attendance</h2>
    <% Html.RenderPartial("_Att_Detail", Model)
       ' The child, provider and dates of this attendance, for each of its forms.
       Dim period = Sub() %><% For Each key In {"ChildID", "ProviderID", "StartDate", "StopDate"} %><input type="hidden" name="<%= key %>" value="<%= ViewData(key) %>" /><% Next %><% End Sub %>
    <% If CInt(If(ViewData("ShowAlerts"), 0)) = 1 Then %><form data-call method="get" action="<%= Url.Action("PaymentAlerts") %>"><% period() %><p class="notice">There are alerts for this provider or schedule. <input type="submit" value="Payment alerts" /></p></form><% End If %>
    <form data-call method="get" action="<%= Url.Action("AddAttendance") %>"><% period() %><label>Date <input type="text" name="AttendanceDate" /></label><input type="submit" value="Add attendance" /></form>
    <form data-call method="get" action="<%= Url.Action("TotalWeeklyHours") %>"><% period() %><label>Week <input type="text" name="weekNum" value="1" /></label><input type="submit" value="Weekly hours" /></form>
    <form data-call method="get" action="<%= Url.Action("AttendanceOtherRates") %>"><% period() %><input type="submit" value="Other rates" /></form>
    <form data-call method="post" action="<%= Url.Action("UpdateAttendanceRate_Bulk") %>"><% period() %>
        <input type="hidden" name="AttendanceHistoryID" value="<%= If(Model.Count > 0, Model(0).TimeSheetEntryAttendance.AttendanceID, 0) %>" /><input type="hidden" name="UpdateAll" value="1" />
        <label>Rate type <select name="RateTypeID"><% For Each r As CAREData.RateType In ViewData("RateTypes") %><option value="<%= r.ID %>"><%= Html.Encode(r.Name) %></option><% Next %></select></label>
        <label>Care time <input type="text" name="CareTimeID" /></label> <label>Rates <input type="text" name="Rates" /></label>
        <input type="submit" value="Update the rates of every day" /></form>
    <form data-call method="post" action="<%= Url.Action("ClearAttendance") %>"><% period() %><input type="submit" value="Clear attendance" /></form>
    <form data-call method="post" action="<%= Url.Action("CalculatePayment") %>" data-checks="<%= Html.AttributeEncode("[{""url"":""" & Url.Action("CheckAttendance") & """,""get"":true,""flag"":""exist"",""ok"":true,""message"":""No attendance is entered for this period.""}]") %>">
        <input type="hidden" name="childID" value="<%= ViewData("ChildID") %>" /><input type="hidden" name="providerID" value="<%= ViewData("ProviderID") %>" />
        <input type="hidden" name="startDate" value="<%= ViewData("StartDate") %>" /><input type="hidden" name="stopDate" value="<%= ViewData("StopDate") %>" />
        <input type="hidden" name="PaymentSource" value="2" />
        <input type="submit" value="Calculate from this attendance" />
    </form>
    <form method="post" action="<%= Url.Action("DisplayReport_ProviderPayment", "AttendanceHistoryReport", New With {.Area = "Reports"}) %>" target="_blank">
        <input type="hidden" name="ChildID" value="<%= ViewData("ChildID") %>" /><input type="hidden" name="ProviderID" value="<%= ViewData("ProviderID") %>" />
        <input type="hidden" name="StartDate" value="<%= ViewData("StartDate") %>" /><input type="hidden" name="StopDate" value="<%= ViewData("StopDate") %>" />
        <label>Notes <input type="text" name="PPNotes" /></label> <label>Family specialist note <input type="text" name="FamilySpecialistNote" /></label>
        <input type="submit" value="Print attendance history" />
    </form>
</asp:Content>
