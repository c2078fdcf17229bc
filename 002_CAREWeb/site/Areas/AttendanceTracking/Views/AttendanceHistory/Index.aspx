<%@ Page Title="Attendance History" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%  Dim v As Integer = If(ViewData("View"), 1)
        Dim d = Function(k As String) CDate(ViewData(k)).ToString("MM/dd/yyyy") %>
    <h2>Attendance History</h2>
    <p><%= Html.ActionLink("Monthly", "Index", New With {.AttendanceView = 1})%> | <%= Html.ActionLink("Daily", "Index", New With {.AttendanceView = 2})%></p>
    <form data-call method="get" action="<%= Url.Action("DeleteDateCriteria") %>"><input type="submit" value="Dates to delete" /></form>
    <% Html.RenderPartial("_AccountClosingDate") %>
    <%-- Show opens the history in place (data-call); the names and the child's providers are filled as the IDs change (data-fill). --%>
    <form data-call id="criteria" method="get" action="<%= Url.Action(If(v = 2, "ShowDetail_Daily", "ShowDetail")) %>">
    <% Dim child = "<span data-fill=""" & Url.Action("PopulateChildName") & """ data-get data-on=""ChildID""></span>"
       Dim provider = "<span data-fill=""" & Url.Action("PopulateProviderName_Classroom") & """ data-get data-key=""name"" data-on=""ProviderID""></span>" %>
    <% If v = 2 Then %>
        <label>Provider ID <input name="ProviderID" /></label> <%= provider %> <label>Child ID <input name="ChildID" /></label> <%= child %>
        <label>Classroom ID <input name="ClassroomID" /></label> <label>Date <input name="AttendanceDate" value="<%= d("StopDate") %>" /></label>
    <% Else %>
        <label>Child ID <input name="ChildID" /></label> <%= child %> <label>Provider ID <input name="ProviderID" list="providers" /></label> <%= provider %>
        <datalist id="providers" data-fill="<%= Url.Action("PopulateProviderList") %>" data-get data-on="ChildID StartDate StopDate"></datalist>
        <label>Start <input name="StartDate" value="<%= d("StartDate") %>" /></label> <label>Stop <input name="StopDate" value="<%= d("StopDate") %>" /></label>
    <% End If %>
        <input type="submit" value="Show" />
    </form>
</asp:Content>
