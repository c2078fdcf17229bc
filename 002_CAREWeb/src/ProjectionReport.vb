' Computes the per-record values and count captions for an ActiveReports section report of monthly
' pending figures laid out in July-to-June order. DataInitialize registers calculated fields
' before any data is read. FetchData fills those fields on each record from the start and stop
' date parameters and from twelve monthly pending source fields. The ReportFooter and
' ProgramIDFooter Format handlers turn counter values into captions with the correct singular or
' plural noun.
Imports CAREWeb.Utilities

Partial Public Class ProjectionReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls are declared WithEvents so that Handles clauses in this class can attach to their
    ''' events.
    ''' </summary>
    Private WithEvents txtTotalPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtRevisedAnnualProjection As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label378 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramJulPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramAugPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramSepPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramOctPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramNovPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramDecPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramJanPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramFebPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramMarPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramAprPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramMayPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramJunPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramTotalPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label334 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtProgramJulYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramAugYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramSepYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramOctYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramNovYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramDecYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramJanYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramFebYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramMarYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramAprYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramMayYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramJunYTDPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text347 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label348 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text382 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label383 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Runs before FetchData, so every calculated field below exists by the time FetchData assigns
    ''' it by name; a name changed here must be changed there too.
    ''' </summary>
    Private Sub ProjectionReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Add new fields to the Fields collection

        Fields.Add("DateRange")
        ' The year-to-date fields run July through June, so July holds one month and June holds
        ' all twelve.
        Fields.Add("JulYTDPending")
        Fields.Add("AugYTDPending")
        Fields.Add("SepYTDPending")
        Fields.Add("OctYTDPending")
        Fields.Add("NovYTDPending")
        Fields.Add("DecYTDPending")
        Fields.Add("JanYTDPending")
        Fields.Add("FebYTDPending")
        Fields.Add("MarYTDPending")
        Fields.Add("AprYTDPending")
        Fields.Add("MayYTDPending")
        Fields.Add("JunYTDPending")
        Fields.Add("TotalPending")

    End Sub

    ''' <summary>
    ''' Runs once per record. The monthly source fields JulPending through JunPending are not added
    ''' in DataInitialize, so they are expected from the report's data source.
    ''' </summary>
    Private Sub ProjectionReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' StartDate stays empty unless the parameter value passes both checks below.
        Dim StartDate As String = ""
        ' The ReplaceValue result is compared with Nothing, and the value must also not be DBNull.
        ' The value is converted through its string form and shown as a short date in the current
        ' culture.
        If ReplaceValue(Me.Parameters("@criStartDate").Value, "", Nothing) IsNot Nothing And IsDBNull(Me.Parameters("@criStartDate").Value) = False Then
            StartDate = Convert.ToDateTime(Me.Parameters("@criStartDate").Value.ToString).ToShortDateString()
        End If
        ' StopDate follows the same rules as StartDate, so either end of the range can be blank on
        ' its own.
        Dim StopDate As String = ""
        If ReplaceValue(Me.Parameters("@criStopDate").Value, "", Nothing) IsNot Nothing And IsDBNull(Me.Parameters("@criStopDate").Value) = False Then
            StopDate = Convert.ToDateTime(Me.Parameters("@criStopDate").Value.ToString).ToShortDateString()
        End If

        ' A missing date leaves its side empty; with neither date set, the field reads " - ".
        Fields("DateRange").Value = String.Format("{0} - {1}", StartDate, StopDate)

        ' Each month's total is summed again from July rather than built from the previous month's
        ' field, so the twelve lines stand alone and none depends on another running first.
        ' Example: Jul 5, Aug 3 and Sep 2 give JulYTD 5, AugYTD 8 and SepYTD 10.
        Fields("JulYTDPending").Value = Me.Fields("JulPending").Value
        Fields("AugYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value
        Fields("SepYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value
        Fields("OctYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value
        Fields("NovYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value
        Fields("DecYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value
        ' January is the seventh term, after December, because the sequence follows the
        ' July-to-June year and not the calendar year.
        Fields("JanYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value
        Fields("FebYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value
        Fields("MarYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value + Me.Fields("MarPending").Value
        Fields("AprYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value + Me.Fields("MarPending").Value + Me.Fields("AprPending").Value
        Fields("MayYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value + Me.Fields("MarPending").Value + Me.Fields("AprPending").Value + Me.Fields("MayPending").Value
        ' June's running total covers all twelve months, the same terms summed for TotalPending.
        Fields("JunYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value + Me.Fields("MarPending").Value + Me.Fields("AprPending").Value + Me.Fields("MayPending").Value + Me.Fields("JunPending").Value

        ' This is the same twelve-term sum as JunYTDPending, so the two fields always hold equal
        ' values.
        Fields("TotalPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value + Me.Fields("MarPending").Value + Me.Fields("AprPending").Value + Me.Fields("MayPending").Value + Me.Fields("JunPending").Value

    End Sub
    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format
        ' IIf evaluates both string branches before it chooses one, and only a count of exactly 1
        ' takes the singular. Example: 1 gives "1 Program", 3 gives "3 Programs" and 0 gives "0
        ' Programs".
        txtOverallProgramCount.Value = IIf(txtProgramCounter.Value = 1, CStr(txtProgramCounter.Value) & " Program", CStr(txtProgramCounter.Value) & " Programs")
    End Sub
    Private Sub ProgramIDFooter_Format(sender As Object, e As EventArgs) Handles ProgramIDFooter.Format
        ' Runs as each ProgramIDFooter is formatted and uses the same rule as the report footer.
        ' Example: a family count of 1 gives "1 Family" and 2 gives "2 Families"; a child count of
        ' 1 gives "1 Child" and 4 gives "4 Children".
        txtFamilyCountLabel.Value = IIf(txtFamilyCount.Value = 1, CStr(txtFamilyCount.Value) & " Family", CStr(txtFamilyCount.Value) & " Families")
        txtChildCountLabel.Value = IIf(txtChildCount.Value = 1, CStr(txtChildCount.Value) & " Child", CStr(txtChildCount.Value) & " Children")
    End Sub
End Class
