<%@ Page Title="Attendance Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <%  ' Views: 1 monthly by child, 2 daily by provider, 3 bulk by provider (child listing), 4 monthly by classroom.
        Dim v As Integer = If(ViewData("View"), 1)
        Dim d = Function(k As String) CDate(ViewData(k)).ToString("MM/dd/yyyy")
        ' Names and lists filled when the IDs change (data-fill, Scripts/care.js).
        Dim child = "<span data-fill=""" & Url.Action("PopulateChildName") & """ data-get data-on=""ChildID""></span>"
        Dim provider = "<span data-fill=""" & Url.Action("PopulateProviderName_Classroom") & """ data-get data-key=""name"" data-on=""ProviderID""></span>"
        Dim classrooms = Function(name As String) "<select name=""" & name & """ data-fill=""" & Url.Action("PopulateClassroomList") & """ data-get data-key=""classrooms"" data-on=""ProviderID""><option value=""""></option></select>" %>
    <h2>Attendance Entry</h2>
    <p><%= Html.ActionLink("Monthly", "Index", New With {.AttendanceView = 1})%> | <%= Html.ActionLink("Daily", "Index", New With {.AttendanceView = 2})%> |
       <%= Html.ActionLink("Bulk", "Index", New With {.AttendanceView = 3})%> | <%= Html.ActionLink("Month and classroom", "Index", New With {.AttendanceView = 4})%></p>
    <% Html.RenderPartial("_AccountClosingDate") %>
    <form id="criteria" method="post">
        <input type="hidden" name="View" value="<%= v %>" />
    <% If v = 2 Then %>
        <label>Provider ID <input name="ProviderID" /></label> <%= provider %> <label>Child ID <input name="ChildID" /></label> <%= child %>
        <label>Classroom <%= classrooms("ClassroomID") %></label> <label>Date <input name="AttendanceDate" value="<%= d("StopDate") %>" /></label>
        <button formaction="<%= Url.Action("CalculateAttendanceDaily") %>" data-show="<%= Url.Action("ShowDetail_Daily") %>">Calculate</button>
        <button data-call formaction="<%= Url.Action("DefaultAttednace_Daily") %>">Default attendance</button> <button data-call formaction="<%= Url.Action("Clear_Daily") %>">Clear</button>
    <% ElseIf v = 3 Then %>
        <label>Provider ID <input name="ProviderID" /></label> <%= provider %> <label>Classroom <%= classrooms("ClassroomIDCriteria") %></label>
        <label>Start <input name="StartDateCriteria" id="StartDate_Criteria" value="<%= d("StartDate") %>" /></label> <label>Stop <input name="StopDateCriteria" id="StopDate_Criteria" value="<%= d("StopDate") %>" /></label>
        <input type="hidden" name="AttendanceEntered" value="0" />
        <label>Children <select data-fill="<%= Url.Action("ChildListingResult") %>" data-get data-key="childListing" data-on="ProviderID ClassroomIDCriteria StartDateCriteria StopDateCriteria"
            data-with='{"ClassroomID":"ClassroomIDCriteria","StartDate":"StartDateCriteria","Stopdate":"StopDateCriteria"}'></select></label>
        <button formaction="<%= Url.Action("CalculateBulkAttendance") %>">Calculate</button>
        <button formaction="<%= Url.Action("SubmitAttendanceBulk") %>">Submit</button>
        <button formaction="<%= Url.Action("ClearBulk") %>">Clear</button>
    <% Else %>
        <label>Child ID <input name="ChildID" /></label> <%= child %> <label>Provider ID <input name="ProviderID" list="providers" /></label> <%= provider %>
        <datalist id="providers" data-fill="<%= Url.Action("PopulateProviderList") %>" data-get data-on="ChildID StartDate StopDate"></datalist>
        <% If v = 4 Then %><label>Classroom <%= classrooms("ClassroomID") %></label><% End If %>
        <label>Start <input name="StartDate" value="<%= d("StartDate") %>" /></label> <label>Stop <input name="StopDate" value="<%= d("StopDate") %>" /></label>
        <input type="hidden" name="AttView" value="<%= v %>" />
        <button formaction="<%= Url.Action(If(v = 4, "CalculateBulkAttendance", "CalculateAttendance")) %>" data-show="<%= Url.Action("ShowDetail") %>">Calculate</button>
    <% End If %>
    </form>
    <div id="message"></div>
    <div id="detail"></div>
    <script type="text/javascript">
        // The buttons submit the criteria, so their rules run first (Scripts/care.js), and their action is then called here:
        // Calculate posts the criteria, then the detail grid is loaded below; bulk actions show their answer.
        function body() { return new URLSearchParams(new FormData(document.getElementById('criteria'))); }
        function bulk(action) {
            var f = body(); f.set('ClassroomID', f.get('ClassroomIDCriteria')); f.set('StartDate', f.get('StartDateCriteria')); f.set('StopDate', f.get('StopDateCriteria'));
            fetch(action, { method: 'POST', body: f }).then(function (r) { return r.text(); }).then(function (t) { document.getElementById('message').textContent = t; });
        }
        function run(calc, show) {
            fetch(calc, { method: 'POST', body: body() }).then(function (r) { return r.json(); }).then(function (j) {
                document.getElementById('message').textContent = j.message || '';
                return fetch(show, { method: 'POST', body: body() });
            }).then(function (r) { return r.text(); }).then(function (t) { document.getElementById('detail').innerHTML = t; });
        }
        window.addEventListener('submit', function (e) {
            var b = e.submitter;
            if (e.defaultPrevented || e.target.id !== 'criteria' || !b) return;
            e.preventDefault();
            if (b.hasAttribute('data-show')) run(b.getAttribute('formaction'), b.getAttribute('data-show')); else bulk(b.getAttribute('formaction'));
        });
    </script>
</asp:Content>
