<%@ Page Title="Print checks" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Print checks</h2>
    <%-- The history's print checks first whether the starting check number is used (CheckPreventCheckNumberReuse); the
         starting check number fills with the chosen bank account's next one (NextCheckNumber). --%>
    <% Dim reuse = If(ViewContext.Controller.GetType().GetMethod("CheckPreventCheckNumberReuse") Is Nothing, "", " data-checks='[{""url"":""" & Url.Action("CheckPreventCheckNumberReuse") & """,""get"":true,""with"":{""CheckNumber"":""StartingCheckNumber"",""AccountID"":""CheckBankAccountID"",""ProgramID"":""=0"",""ProviderCategory"":""=0"",""MethodOfPayment"":""=0"",""Void"":""=0"",""DataSource"":""=1"",""PreviouslyPrinted"":""=0"",""ProviderAddress"":""Address""},""flag"":""duplicate"",""message"":""The starting check number is already used in the bank account, or these checks were printed before.""}]'") %>
    <form method="post" action="<%= Url.Action("PrintCheckReport", "VoucherReport", New With {.Area = "Reports"}) %>"<%= reuse %>>
        <label>Division <input type="text" name="DivisionID" value="0" /></label>
        <label>Batch from <input type="text" name="BatchIDFrom" /></label> <label>to <input type="text" name="BatchIDTo" /></label>
        <label>Voucher from <input type="text" name="VoucherIDFrom" /></label> <label>to <input type="text" name="VoucherIDTo" /></label>
        <label>Provider <input type="text" name="ProviderID" /></label>
        <label>Bank account <input type="text" name="CheckBankAccountID" /></label>
        <label>Starting check number <input type="text" name="StartingCheckNumber" data-fill="<%= Url.Action("NextCheckNumber") %>" data-get="data-get" data-on="CheckBankAccountID" data-with='{"bankAccountID":"CheckBankAccountID"}' data-key="nextNumber" /></label>
        <label>Check date <input type="text" name="CheckDate" value="<%= CDate(ViewData("CheckDate")).ToShortDateString() %>" /></label>
        <label>Run <select name="CheckRun"><% For Each run In CType(ViewData("CheckRun"), Dictionary(Of Integer, String)) %>
            <option value="<%= If(run.Key = 1, "True", "False") %>"><%= Html.Encode(run.Value) %></option><% Next %></select></label>
        <label><input type="checkbox" name="IncludePreviouslyPrintedChecks" value="true" /> Include previously printed checks</label>
        <label>Address <select name="Address"><option value="1">Mailing</option><option value="2">Physical</option></select></label>
        <input type="submit" value="Print" />
    </form>
</asp:Content>
