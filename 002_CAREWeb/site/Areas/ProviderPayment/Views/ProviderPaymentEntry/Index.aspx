<%@ Page Title="Provider Payment Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Provider Payment Entry</h2>
    <% If ViewData("RequiredFieldsEntered") = True Then %>
    <p class="notice">Submitted under control number <%= Html.Encode(ViewData("ControlNumber")) %>.</p>
    <% End If %>
    <% ' The provider view (1) reads the duplicate check's and the submission's provider as ProviderID_filter; the date rules name StartDate_filter and StopDate_filter.
       Dim filter = If(ViewData("View") = 1, "ProviderID_filter", "ProviderID")
       Dim fields = Sub(provider As String) %>
        <input type="hidden" name="View" value="<%= ViewData("View") %>" />
        <label>Child ID <input type="text" name="ChildID" value="<%= Html.AttributeEncode(ViewData("ChildID")) %>" /></label>
        <label>Provider ID <input type="text" name="<%= provider %>" /></label>
        <label>Start date <input type="text" name="StartDate" id="StartDate_filter" value="<%= CDate(ViewData("StartDate")).ToShortDateString() %>" /></label>
        <label>Stop date <input type="text" name="StopDate" id="StopDate_filter" value="<%= CDate(ViewData("StopDate")).ToShortDateString() %>" /></label>
    <% End Sub %>
    <form method="get" action="<%= Url.Action("ShowDetail") %>"><% fields("ProviderID") %><input type="submit" value="Show payments" /></form>
    <form data-call method="post" action="<%= Url.Action("CalculatePayment") %>">
        <% fields("ProviderID") %>
        <label>Pay from <select name="PaymentSource"><option value="1">Schedule</option><option value="2"<%= If(ViewData("EnableAttCalc"), " selected=""selected""", "") %>>Attendance</option></select></label>
        <input type="submit" value="Calculate" />
    </form>
    <form method="get" action="<%= Url.Action("NewDetail") %>"><% fields("ProviderID") %><input type="submit" value="New payment line" /></form>
    <form data-call method="post" action="<%= Url.Action("CheckDuplicatePayment") %>"><% fields(filter) %><input type="submit" value="Check for duplicates" /></form>
    <form method="post" action="<%= Url.Action("SubmitPayment", New With {.PPEntryView = ViewData("View")}) %>">
        <% fields(filter) %>
        <label>Control number <input type="text" name="ControlNumber" /></label>
        <label>Notes <input type="text" name="Notes" /></label>
        <input type="submit" value="Submit" />
    </form>
    <% If ViewData("View") = 2 Then %>
    <h3>Several children</h3>
    <% Dim list = Sub() %>
        <label>Division <input type="text" name="DivisionID" value="0" /></label>
        <label>Start date <input type="text" name="Startdate" id="StartDate_filter" value="<%= CDate(ViewData("StartDate")).ToShortDateString() %>" /></label>
        <label>Stop date <input type="text" name="Stopdate" id="StopDate_filter" value="<%= CDate(ViewData("StopDate")).ToShortDateString() %>" /></label>
        <label>Provider <input type="text" name="ProviderID" /></label> <label>Provider AP ID <input type="text" name="ProviderAPID" /></label>
        <label>Program <input type="text" name="ProgramID" /></label> <label>Specialist <input type="text" name="SpecialistID" /></label>
        <input type="hidden" name="IncludeAttendance" value="0" />
    <% End Sub %>
    <form data-call method="post" action="<%= Url.Action("ValidateMultiple") %>"><% list() %><input type="submit" value="Check schedules" /></form>
    <form data-call method="post" action="<%= Url.Action("CalculatePayment_Multiple") %>"><% list() %>
        <label>Pay from <select name="PaymentSource"><option value="1">Schedule</option><option value="2">Attendance</option></select></label>
        <input type="submit" value="Calculate" /></form>
    <form method="get" action="<%= Url.Action("ShowDetail_Multiple") %>"><% list() %><input type="submit" value="Show payments" /></form>
    <% End If %>
    <p><%= Html.ActionLink("Clear", "Clear") %> | <%= Html.ActionLink("Pre-voucher report", "PreVoucherReportCriteria") %></p>
</asp:Content>
