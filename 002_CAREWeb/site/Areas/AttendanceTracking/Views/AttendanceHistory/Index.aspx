<%@ Page Title="Attendance History" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%  Dim v As Integer = If(ViewData("View"), 1)
        Dim d = Function(k As String) CDate(ViewData(k)).ToString("MM/dd/yyyy") %>
    <h2>Attendance History</h2>
    <p><%= Html.ActionLink("Monthly", "Index", New With {.AttendanceView = 1})%> | <%= Html.ActionLink("Daily", "Index", New With {.AttendanceView = 2})%></p>
    <p>Accounting closing date: <%= Html.Encode(ViewData("AccountClosingDate"))%></p>
    <form id="criteria" method="get" action="<%= Url.Action(If(v = 2, "ShowDetail_Daily", "ShowDetail")) %>">
    <% If v = 2 Then %>
        <label>Provider ID <input name="ProviderID" /></label> <label>Child ID <input name="ChildID" /></label>
        <label>Classroom ID <input name="ClassroomID" /></label> <label>Date <input name="AttendanceDate" value="<%= d("StopDate") %>" /></label>
    <% Else %>
        <label>Child ID <input name="ChildID" /></label> <label>Provider ID <input name="ProviderID" /></label>
        <label>Start <input name="StartDate" value="<%= d("StartDate") %>" /></label> <label>Stop <input name="StopDate" value="<%= d("StopDate") %>" /></label>
    <% End If %>
        <input type="submit" value="Show" />
    </form>
</asp:Content>
