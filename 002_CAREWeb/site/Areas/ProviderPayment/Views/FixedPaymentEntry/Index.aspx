<%@ Page Title="Fixed Payment Entry" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Fixed Payment Entry</h2>
    <% If ViewData("ControlNumber") IsNot Nothing AndAlso ViewData("RequiredFieldsEntered") = True Then %>
    <p class="notice">Submitted under control number <%= Html.Encode(ViewData("ControlNumber")) %>.</p>
    <% End If %>
    <% ' dates: the dates are refused empty (the duplicate check and the submission convert them).
       Dim fields = Sub(dates As Boolean) %>
        <label>Provider ID <input type="text" name="ProviderID" value="<%= Html.AttributeEncode(ViewData("ProviderID")) %>" /></label>
        <span class="provider-name" data-fill="<%= Url.Action("PopulateProviderName") %>" data-get data-on="ProviderID" data-key="name"></span>
        <label>Child ID <input type="text" name="ChildID" /></label>
        <span class="child-name" data-fill="<%= Url.Action("PopulateChildName") %>" data-get data-on="ChildID" data-key="name"></span>
        <label>Start date <input type="text" name="StartDate" id="StartDate_filter" value="<%= CDate(ViewData("StartDate")).ToShortDateString() %>"<%= If(dates, " data-required=""data-required""", "") %> /></label>
        <label>Stop date <input type="text" name="StopDate" id="StopDate_filter" value="<%= CDate(ViewData("StopDate")).ToShortDateString() %>"<%= If(dates, " data-required=""data-required""", "") %> /></label>
    <% End Sub
       ' The child's division is checked before a calculation or a submission for a child.
       Dim division = "[{""url"":""" & Url.Action("ValidateDivision") & """,""get"":true,""when"":""ChildID"",""message"":""You do not have rights to this child's division.""}]" %>
    <% ' Payments are calculated by a user who may edit fixed payment entries and submitted by one who may add them.
       Dim rights = ViewData("FixedPaymentEntryRights") %>
    <% If rights Is Nothing OrElse rights.CanEdit Then %><form data-call method="post" action="<%= Url.Action("CalculatePayment") %>" data-checks="<%= Html.AttributeEncode(division) %>"><% fields(False) %><input type="submit" value="Calculate" /></form><% End If %>
    <form data-call method="get" action="<%= Url.Action("ShowDetail") %>"><% fields(False) %><input type="submit" value="Show payments" /></form>
    <form data-call method="post" action="<%= Url.Action("CheckDuplicatePayment") %>"><% fields(True) %><input type="submit" value="Check for duplicates" /></form>
    <% If rights Is Nothing OrElse rights.CanAdd Then %>
    <form method="post" action="<%= Url.Action("SubmitPayments") %>" data-checks="<%= Html.AttributeEncode(division) %>">
        <% fields(True) %>
        <label>Control number <input type="text" name="ControlNumber" /></label>
        <input type="submit" value="Submit" />
    </form>
    <% End If %>
    <p><%= Html.ActionLink("Clear", "Clear") %></p>
</asp:Content>
