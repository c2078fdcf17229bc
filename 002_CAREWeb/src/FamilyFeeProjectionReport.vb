' Generates a per-family fee projection report on top of an ActiveReports section report. When
' data initialization starts, it registers calculated fields. On each fetched record, it fills
' those fields with a start–stop date range string and with running July-to-June totals of the
' record's monthly pending amounts. The program footer and the report footer then turn count text
' boxes into singular or plural captions. DataInitialize must register the calculated field names
' before FetchData can assign to them.
Partial Public Class FamilyFeeProjectionReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Paired text boxes per month from August through June, plus a total pair, each split into an
    ''' actual value and a projected value; they are declared WithEvents so handlers can be attached
    ''' to them.
    ''' </summary>
    Private WithEvents txtProgramAugActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramAugProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramSepActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramSepProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramOctActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramOctProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramNovActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramNovProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramDecActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramDecProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramJanActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramJanProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramFebActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramFebProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramMarActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramMarProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramAprActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramAprProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramMayActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramMayProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramJunActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramJunProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramTotalActual As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramTotalProj As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblProgramActual As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblProgramProj As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label


    ''' <summary>
    ''' Registers the calculated fields that FetchData fills on every record; each name here must
    ''' match the string FetchData writes exactly. The monthly Pending fields that FetchData reads
    ''' are not added here, so they must already be in the Fields collection when FetchData runs.
    ''' </summary>
    Private Sub ProjectionReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("DateRange")
        Me.Fields.Add("JulYTDPending")
        Me.Fields.Add("AugYTDPending")
        Me.Fields.Add("SepYTDPending")
        Me.Fields.Add("OctYTDPending")
        Me.Fields.Add("NovYTDPending")
        Me.Fields.Add("DecYTDPending")
        Me.Fields.Add("JanYTDPending")
        Me.Fields.Add("FebYTDPending")
        Me.Fields.Add("MarYTDPending")
        Me.Fields.Add("AprYTDPending")
        Me.Fields.Add("MayYTDPending")
        Me.Fields.Add("JunYTDPending")
        Me.Fields.Add("TotalPending")
    End Sub

    ''' <summary>
    ''' Runs once per fetched record, so the date range and all running totals are recomputed for
    ''' each record rather than carried between rows.
    ''' </summary>
    Private Sub ProjectionReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Dim StartDate As String = ""
        ' A parameter counts as present only when the ReplaceValue result is not Nothing and the
        ' raw value is not DBNull; because And (not AndAlso) is used, both checks are always
        ' evaluated. ToShortDateString formats with the current culture, so the text follows the
        ' server's regional settings.
        If Utilities.ReplaceValue(Me.Parameters("@criStartDate").Value, "", Nothing) IsNot Nothing And
        Not IsDBNull(Me.Parameters("@criStartDate").Value) Then StartDate = Convert.ToDateTime(Me.Parameters("@criStartDate").Value.ToString).ToShortDateString
        Dim StopDate As String = ""
        If Utilities.ReplaceValue(Me.Parameters("@criStopDate").Value, "", Nothing) IsNot Nothing And
        Not IsDBNull(Me.Parameters("@criStopDate").Value) Then StopDate = Convert.ToDateTime(Me.Parameters("@criStopDate").Value.ToString).ToShortDateString
        ' A missing bound leaves its side empty, so with only a stop date the result is " - "
        ' followed by that date, and with neither it is " - ".
        Me.Fields("DateRange").Value = String.Format("{0} - {1}", StartDate, StopDate)

        ' Running totals over a fiscal year that starts in July: each month's YTD field is the sum
        ' of every Pending field from July through that month. For example, Jul 100, Aug 50 and
        ' Sep 25 give JulYTD 100, AugYTD 150 and SepYTD 175. Each line repeats the full sum
        ' instead of adding to the previous month's YTD, so renaming a source field means editing
        ' every later line. The + works on Object values, so the outcome depends on the runtime
        ' types the fields hold.
        Me.Fields("JulYTDPending").Value = Me.Fields("JulPending").Value
        Me.Fields("AugYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value
        Me.Fields("SepYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value
        Me.Fields("OctYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value
        Me.Fields("NovYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value
        Me.Fields("DecYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value
        Me.Fields("JanYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value
        Me.Fields("FebYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value
        Me.Fields("MarYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value + Me.Fields("MarPending").Value
        Me.Fields("AprYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value + Me.Fields("MarPending").Value + Me.Fields("AprPending").Value
        Me.Fields("MayYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value + Me.Fields("MarPending").Value + Me.Fields("AprPending").Value + Me.Fields("MayPending").Value
        Me.Fields("JunYTDPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value + Me.Fields("MarPending").Value + Me.Fields("AprPending").Value + Me.Fields("MayPending").Value + Me.Fields("JunPending").Value
        ' Sums the same twelve terms as JunYTDPending, so the total always equals the June
        ' year-to-date value.
        Me.Fields("TotalPending").Value = Me.Fields("JulPending").Value + Me.Fields("AugPending").Value + Me.Fields("SepPending").Value + Me.Fields("OctPending").Value + Me.Fields("NovPending").Value + Me.Fields("DecPending").Value + Me.Fields("JanPending").Value + Me.Fields("FebPending").Value + Me.Fields("MarPending").Value + Me.Fields("AprPending").Value + Me.Fields("MayPending").Value + Me.Fields("JunPending").Value

    End Sub


    ''' <summary>
    ''' Builds the overall caption from the program counter. A value of 1 gives "1 Program", and 0
    ''' or 3 gives "0 Programs" or "3 Programs". IIf evaluates both string branches before choosing
    ''' one.
    ''' </summary>
    Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format
        txtOverallProgramCount.Value = IIf(txtProgramCounter.Value = 1, CStr(txtProgramCounter.Value) + " Program", CStr(txtProgramCounter.Value) + " Programs")
    End Sub

    ''' <summary>
    ''' Runs as each program group's footer is formatted and pluralizes the family and child counts
    ''' independently. For example, counts of 1 and 4 give "1 Family" and "4 Children".
    ''' </summary>
    Private Sub ProgramIDFooter_Format(sender As Object, e As EventArgs) Handles ProgramIDFooter.Format
        txtFamilyCountLabel.Value = IIf(txtFamilyCount.Value = 1, CStr(txtFamilyCount.Value) + " Family", CStr(txtFamilyCount.Value) + " Families")
        txtChildCountLabel.Value = IIf(txtChildCount.Value = 1, CStr(txtChildCount.Value) + " Child", CStr(txtChildCount.Value) + " Children")
    End Sub


    ''' <summary>
    ''' The handler body is empty, so the report start event currently changes no fields, parameters
    ''' or controls.
    ''' </summary>
    Private Sub ProjectionReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

    End Sub

End Class
