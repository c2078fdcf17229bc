<%@ Page Title="Attendance Sheet Status Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Attendance Sheet Status Entry</h2>
    <% Dim saved = TryCast(Model, CAREData.AttendanceSheetStatusEntry)
       If saved IsNot Nothing AndAlso saved.ID > 0 Then %>
    <p id="saved">Logged status <%= saved.AttendanceSheetStatusID %> for sheet <%= saved.AttendanceSheetID %> on <%= saved.StatusDate %>, control number <%= saved.ControlNumber %> (entry <%= saved.ID %>).</p>
    <% End If %>
    <%= Html.ValidationSummary() %>
    <% If ViewData("NewAttSheetRights") IsNot Nothing AndAlso ViewData("NewAttSheetRights").Value.CanAdd Then %>
    <p><%= Html.ActionLink("New attendance sheet", "NewAttendanceSheet", "AttendanceSheet")%></p>
    <% End If %>
    <p><%= Html.ActionLink("Search", "ShowSearch")%> | Batch size: <%= ViewData("BatchCount") %> | Scanned: <%= ViewData("TotalScanned") %></p>
    <form method="post" action="<%= Url.Action("Create") %>">
        <label>Attendance sheet ID <input name="AttendanceSheetID" /></label>
        <label>Status ID <input name="AttendanceSheetStatusID" /></label>
        <label>Status date <input name="StatusDate" value="<%= Date.Today.ToString("MM/dd/yyyy") %>" /></label>
        <%-- Next control number fills the field with the next one (UpdateControlNumber, data-fill). --%>
        <label>Control number <input name="ControlNumber" value="<%= If(ViewData("ControlNumber"), If(saved IsNot Nothing, saved.ControlNumber, Nothing)) %>" data-fill="<%= Url.Action("UpdateControlNumber") %>" data-get data-on="NextControlNumber" data-key="controlNumber" /></label>
        <input type="button" name="NextControlNumber" value="Next control number" />
        <input type="submit" value="Save" />
    </form>
</asp:Content>
