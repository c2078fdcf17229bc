<%@ Page Title="Provider Payment Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Payment Entry</h2>
    <% If ViewData("RequiredFieldsEntered") = True Then %>
    <p class="notice">Submitted under control number <%= Html.Encode(ViewData("ControlNumber")) %>.</p>
    <% End If %>
    <% ' The provider view (1) reads the duplicate check's and the submission's provider as ProviderID_filter; the date rules name StartDate_filter and StopDate_filter.
       ' The provider's name, then the other fields that the form's action cannot take empty; a name ending in "!" is one so (data-required).
       Dim filter = If(ViewData("View") = 1, "ProviderID_filter", "ProviderID")
       Dim fields = Sub(provider As String) %>
        <% Dim need = Function(f As String) If(provider.Split(" "c).Contains(f & "!"), " data-required=""data-required""", "")
           Dim pv = provider.Split(" "c)(0).TrimEnd("!"c) %>
        <input type="hidden" name="View" value="<%= ViewData("View") %>" />
        <% ' Where the form has an attendance sheet's number, the sheet fills in its child, provider and dates.
           Dim sheet = Function(key As String) String.Format("data-fill=""{0}"" data-get data-on=""attendanceSheetID"" data-key=""{1}""", Url.Action("SetAttendanceSheetID"), key) %>
        <label>Child ID <input type="text" name="ChildID" value="<%= Html.AttributeEncode(ViewData("ChildID")) %>" <%= sheet("childID") %><%= need("ChildID") %> /></label>
        <span class="child-name" data-fill="<%= Url.Action("PopulateChildName") %>" data-on="ChildID StartDate StopDate" data-key="name"></span>
        <label>Provider ID <input type="text" name="<%= pv %>" <%= sheet("providerID") %><%= need(pv) %> /></label>
        <label>Child's providers <select data-fill="<%= Url.Action("PopulateProviderList") %>" data-on="ChildID StartDate StopDate"></select></label>
        <label>Start date <input type="text" name="StartDate" id="StartDate_filter" value="<%= CDate(ViewData("StartDate")).ToShortDateString() %>" <%= sheet("startDate") %><%= need("StartDate") %> /></label>
        <label>Stop date <input type="text" name="StopDate" id="StopDate_filter" value="<%= CDate(ViewData("StopDate")).ToShortDateString() %>" <%= sheet("stopDate") %><%= need("StopDate") %> /></label>
    <% End Sub %>
    <form data-call method="get" action="<%= Url.Action("ShowDetail") %>"><% fields("ProviderID") %>
        <label>Attendance sheet <input type="text" name="attendanceSheetID" /></label><input type="submit" value="Show payments" /></form>
    <form data-call method="get" action="<%= Url.Action("PaymentAlerts") %>"><% fields("ProviderID") %><input type="submit" value="Payment alerts" /></form>
    <form method="get" action="<%= Url.Action("ChildAbsences") %>"><% fields("ProviderID ChildID! StartDate! StopDate!") %><input type="submit" value="Child absences" /></form>
    <form method="get" action="<%= Url.Action("Attendance") %>"><% fields("ProviderID!") %><label><input type="checkbox" name="setDefault" value="true" /> From the schedule</label><input type="hidden" name="setDefault" value="false" /><input type="submit" value="Attendance" /></form>
    <form data-call method="get" action="<%= Url.Action("AttendanceListing") %>"><% fields("ProviderID!") %><input type="submit" value="Attendance listing" /></form>
    <% If ViewData("PPEntryWaivedDelinquentFeeRights") IsNot Nothing AndAlso ViewData("PPEntryWaivedDelinquentFeeRights").CanView Then %>
    <form method="get" action="<%= Url.Action("WaivedDelinquentFee") %>"><% fields("ProviderID ChildID!") %><input type="submit" value="Waived delinquent fee" /></form>
    <% End If %>
    <form data-call method="post" action="<%= Url.Action("CalculatePayment") %>">
        <% fields("ProviderID!") %>
        Absences <span class="absences" data-fill="<%= Url.Action("PopulateAbsCount") %>" data-on="ChildID StartDate StopDate"></span>
        <label>Pay from <select name="PaymentSource" data-fill="<%= Url.Action("DefaultPaymentSource") %>" data-on="ChildID ProviderID StartDate StopDate" data-key="source"><option value="1">Schedule</option><option value="2"<%= If(ViewData("EnableAttCalc"), " selected=""selected""", "") %>>Attendance</option><option value="3">Recorded attendance</option></select></label>
        <input type="submit" value="Calculate" />
    </form>
    <% ' A new payment line only for a user who may add payment entries.
       If ViewData("ProviderPaymentEntryRights") Is Nothing OrElse ViewData("ProviderPaymentEntryRights").CanAdd Then %>
    <form data-call method="get" action="<%= Url.Action("NewDetail") %>"><% fields("ProviderID StartDate! StopDate!") %><input type="submit" value="New payment line" /></form>
    <% End If %>
    <form data-call method="post" action="<%= Url.Action("CheckDuplicatePayment") %>"><% fields(filter & "!") %><input type="submit" value="Check for duplicates" /></form>
    <% ' Before a submission: the queue is not being posted, and the child's program group allows a payment for the month.
       Dim checks = New Object() {New With {.url = Url.Action("ValidatePPQLocking"), .[get] = True, .flag = "isValid", .ok = True},
           New With {.url = Url.Action("ValidateFuturePayment"), .[get] = True, .flag = "result", .[with] = New Dictionary(Of String, String) From {{"providerID", filter}}, .message = "The child's program group does not allow a payment for this month yet."}} %>
    <form method="post" action="<%= Url.Action("SubmitPayment", New With {.PPEntryView = ViewData("View")}) %>" data-checks="<%= Html.AttributeEncode(Newtonsoft.Json.JsonConvert.SerializeObject(checks)) %>">
        <% fields(filter & "!") %>
        <label>Control number <input type="text" name="ControlNumber" /></label>
        <label>Notes <input type="text" name="Notes" /></label>
        <input type="submit" value="Submit" />
    </form>
    <% ' The month's total against the monthly RMR (the option and both amounts filled in when the child, provider or dates change);
       ' where the total is over it, the month's RMR is recorded. %>
    <form data-call method="get" action="<%= Url.Action("CompareTotalToRMR") %>"><% fields("ProviderID!") %>
        <label>RMR excess option <input type="text" name="intRMRExcess" value="0" readonly="readonly" data-fill="<%= Url.Action("RMRExcessOption") %>" data-get data-on="ChildID" data-key="option" /></label>
        <label>Total <input type="text" name="curTotal" value="0" data-fill="<%= Url.Action("ValidateMonthlyRMR") %>" data-get data-on="ChildID ProviderID StartDate StopDate" data-key="curTotalRegular" /></label>
        <label>Monthly RMR <input type="text" name="curRMR" value="0" data-fill="<%= Url.Action("ValidateMonthlyRMR") %>" data-get data-on="ChildID ProviderID StartDate StopDate" data-key="curRMRRegular" /></label>
        <label><input type="checkbox" name="MonthlyRMR" value="true" /> Monthly RMR</label>
        <input type="submit" value="Compare the total with the monthly RMR" /></form>
    <% If ViewData("PPEntryRMRNotesRights") Is Nothing OrElse ViewData("PPEntryRMRNotesRights").CanView Then %>
    <form method="get" action="<%= Url.Action("RMRAlerts") %>"><% fields("ProviderID") %><input type="submit" value="RMR notes" /></form>
    <% End If %>
    <form method="post" action="<%= Url.Action("AuthorizeDuplicateSubmission") %>"><% fields(filter) %>
        <label>Control number <input type="text" name="ControlNumber" /></label><input type="submit" value="Authorize a duplicate submission" /></form>
    <% If ViewData("View") = 2 AndAlso (ViewData("ProviderPaymentEntryMultipleRights") Is Nothing OrElse ViewData("ProviderPaymentEntryMultipleRights").CanView) Then %>
    <h3>Several children</h3>
    <% Dim list = Sub() %>
        <label>Division <input type="text" name="DivisionID" value="0" data-required="data-required" /></label>
        <label>Start date <input type="text" name="Startdate" id="StartDate_filter" value="<%= CDate(ViewData("StartDate")).ToShortDateString() %>" data-required="data-required" /></label>
        <label>Stop date <input type="text" name="Stopdate" id="StopDate_filter" value="<%= CDate(ViewData("StopDate")).ToShortDateString() %>" data-required="data-required" /></label>
        <label>Provider <input type="text" name="ProviderID" /></label> <label>Provider AP ID <input type="text" name="ProviderAPID" /></label>
        <label>Program <input type="text" name="ProgramID" /></label> <label>Specialist <input type="text" name="SpecialistID" /></label>
        <input type="hidden" name="IncludeAttendance" value="0" />
    <% End Sub %>
    <form data-call method="post" action="<%= Url.Action("ValidateMultiple") %>"><% list() %><input type="submit" value="Check schedules" /></form>
    <form data-call method="post" action="<%= Url.Action("CalculatePayment_Multiple") %>"><% list() %>
        <label>Pay from <select name="PaymentSource"><option value="1">Schedule</option><option value="2">Attendance</option></select></label>
        <input type="submit" value="Calculate" /></form>
    <form data-call method="get" action="<%= Url.Action("ShowDetail_Multiple") %>"><% list() %><input type="submit" value="Show payments" /></form>
    <% End If %>
    <% ' Clear takes a post, and returns to this view (PPEntryView). %>
    <form method="post" action="<%= Url.Action("Clear") %>"><input type="hidden" name="PPEntryView" value="<%= ViewData("View") %>" /><input type="submit" value="Clear" /></form>
    <p><%= Html.ActionLink("Pre-voucher report", "PreVoucherReportCriteria") %></p>
</asp:Content>
