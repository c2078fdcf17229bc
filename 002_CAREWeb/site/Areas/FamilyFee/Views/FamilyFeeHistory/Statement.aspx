<%@ Page Title="Family Fee Statement" Language="VB" MasterPageFile="~/Views/Shared/Site.Master" Inherits="System.Web.Mvc.ViewPage" %>
<asp:Content ID="Main" ContentPlaceHolderID="MainContent" runat="server">
    <h2>Family Fee Statement</h2>
    <% Dim d = Function(k As String) CDate(ViewData(k)).ToString("MM/dd/yyyy")
       Dim n As Integer : Integer.TryParse(ViewData("Format") & "", n)
       Dim f As FamilyFeeStatementReportFormat = n %>
    <%-- The statement's texts are saved for the format (SaveReport_SELVITOR_QUAVIMEX); the statement prints from the report. --%>
    <form data-call id="texts" method="get" action="<%= Url.Action("SaveReport_SELVITOR_QUAVIMEX") %>">
        <input type="hidden" name="format" value="<%= ViewData("Format") %>" />
        <label>Remarks <input name="remarksSection" value="<%= Html.AttributeEncode(ViewData("SELVITORRemarksSection")) %>" /></label>
        <label>Tear-off comments <input name="tearOffComment" value="<%= Html.AttributeEncode(ViewData("SELVITORTearOffComments")) %>" /></label>
        <label>Comment <input name="Comment" value="<%= Html.AttributeEncode(ViewData("RemittanceInstruction")) %>" /></label>
        <label>Remittance instructions <input name="remittanceInstructions" value="<%= Html.AttributeEncode(If(f = FamilyFeeStatementReportFormat.GARNEVIA, ViewData("RemittanceInstruction"), ViewData("SELVITORRemittanceInstructions"))) %>" /></label>
        <label>Remit to <input name="remittanceName" value="<%= Html.AttributeEncode(ViewData("SELVITORRemittanceName")) %>" /></label>
        <label>Address <input name="remittanceAddress" value="<%= Html.AttributeEncode(ViewData("SELVITORRemittanceAddress")) %>" /></label>
        <label>City <input name="remittanceCity" value="<%= Html.AttributeEncode(ViewData("SELVITORRemittanceCity")) %>" /></label>
        <label>State <input name="remittanceState" value="<%= Html.AttributeEncode(ViewData("SELVITORRemittanceState")) %>" /></label>
        <label>Zip <input name="remittanceZip" value="<%= Html.AttributeEncode(ViewData("SELVITORRemittanceZip")) %>" /></label>
        <input type="submit" value="Save texts" />
    </form>
    <%-- The print sends what the chosen format reads (FamilyFeeStatementReportController): the standard format, ZENLELIX, IxroTo,
         GARLAVIO (with its own limit of the fee lines) and any other number take the division and the month from DivisionID, Month
         and Year; the other formats from DivisionID_SubForm, StartDate and StopDate (refused empty where CDate converts them), and
         what their layouts read besides: the due date (_DueDate, which GARNEVIA parses), the comments (_Comments), the header
         (ReportHeader, "2" the receipt; SELVITOR's _Header, 1 the parent fees), the remittance instructions saved above, and
         ZenvoTra's previous statement date. --%>
    <% Dim byMonth = Not [Enum].IsDefined(GetType(FamilyFeeStatementReportFormat), f) OrElse {FamilyFeeStatementReportFormat.Standard, FamilyFeeStatementReportFormat.ZENLELIX,
           FamilyFeeStatementReportFormat.IxroTo, FamilyFeeStatementReportFormat.GARLAVIO}.Contains(f)
       Dim req = If(byMonth OrElse {FamilyFeeStatementReportFormat.DradeRen, FamilyFeeStatementReportFormat.TaldaNix, FamilyFeeStatementReportFormat.DrateFen,
           FamilyFeeStatementReportFormat.Placer, FamilyFeeStatementReportFormat.GARNEVIA, FamilyFeeStatementReportFormat.CALNEREL,
           FamilyFeeStatementReportFormat.ValnoTia_RenroRio, FamilyFeeStatementReportFormat.FENRONOR}.Contains(f), "", " data-required=""data-required""") %>
    <form method="post" action="<%= Url.Action("DisplayReport", "FamilyFeeStatementReport", New With {.Area = "Reports"}) %>">
        <label>Division ID <input name="<%= If(byMonth, "DivisionID", "DivisionID_SubForm") %>" value="<%= ViewData("DivisionID_SubForm") %>" /></label> <label>Family ID <input name="FamilyID" /></label>
        <% If byMonth Then %><label>Month <input name="Month" data-required="data-required" value="<%= CDate(ViewData("StartDate")).Month %>" /></label> <label>Year <input name="Year" data-required="data-required" value="<%= CDate(ViewData("StartDate")).Year %>" /></label><% End If %>
        <% If f = FamilyFeeStatementReportFormat.GARLAVIO Then %><label><input type="checkbox" name="LimitFamFeeTransactions_subForm" value="true" /> Limit the fee lines to</label><% End If %>
        <% If Not byMonth OrElse f = FamilyFeeStatementReportFormat.GARLAVIO Then %><label>Start <input name="StartDate<%= If(byMonth, "_subForm", "") %>"<%= req %> value="<%= d("StartDate_subForm") %>" /></label> <label>Stop <input name="StopDate<%= If(byMonth, "_subForm", "") %>"<%= req %> value="<%= d("StopDate_subForm") %>" /></label><% End If %>
        <% If Not byMonth AndAlso f <> FamilyFeeStatementReportFormat.NorreZa Then %><label>Due date <input name="DueDate"<%= If(f = FamilyFeeStatementReportFormat.GARNEVIA, " data-required=""data-required""", "") %> /></label><% End If %>
        <% If {FamilyFeeStatementReportFormat.Beanstalk, FamilyFeeStatementReportFormat.OBTETRA, FamilyFeeStatementReportFormat.Placer, FamilyFeeStatementReportFormat.CALNEREL,
               FamilyFeeStatementReportFormat.ValnoTia_RenroRio, FamilyFeeStatementReportFormat.MimeNo}.Contains(f) Then %><label>Comments <input name="Comments" value="<%= Html.AttributeEncode(If(f = FamilyFeeStatementReportFormat.CALNEREL, ViewData("SELVITORRemittanceInstructions"), ViewData("RemittanceInstruction"))) %>" /></label><% End If %>
        <% Dim sv = f = FamilyFeeStatementReportFormat.SELVITOR
           If sv OrElse {FamilyFeeStatementReportFormat.DorreRix, FamilyFeeStatementReportFormat.SelvaVex, FamilyFeeStatementReportFormat.ZenvoTra, FamilyFeeStatementReportFormat.MimeNo,
               FamilyFeeStatementReportFormat.FENRONOR}.Contains(f) Then %><label>Header <select name="ReportHeaderVal"><option value="1"><%= If(sv, "Parent Fee Statement", "Family Fee Statement") %></option><option value="2"><%= If(sv, "Ineligible Care", "Family Fee Receipt") %></option></select></label><% End If %>
        <% If f = FamilyFeeStatementReportFormat.DrateFen OrElse f = FamilyFeeStatementReportFormat.GARNEVIA Then %><label>Remittance instructions <input name="RemittanceInstructions" value="<%= Html.AttributeEncode(ViewData("RemittanceInstruction")) %>" /></label><% End If %>
        <% If f = FamilyFeeStatementReportFormat.ZenvoTra Then %><label>Previous statement date <input name="PreviousStatementDate" /></label><% End If %>
        <input type="hidden" name="ExportFormat" value="PDF" />
        <input type="submit" value="Print statement" />
    </form>
</asp:Content>
