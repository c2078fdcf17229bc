Partial Public Class AttendanceFiscalReport_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceFiscalReport_Detail))
        Me.ReportInfo1.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weight: n" &
    "ormal"
        Me.ReportInfo1.Top = 0.042!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label231, Me.lblDataSource, Me.txtAgencyName, Me.txtSemester, Me.txtEffectiveDate, Me.txtClassroomID_rptHeader, Me.txtProgramID_rptHeader, Me.txtProviderID_rptHeader})
        Me.ReportHeader.Height = 1.083333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label231
        '
        Me.Label231.DataField = "ReportTitle"
        Me.Label231.Height = 0.2291667!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label231.Tag = ""
        Me.Label231.Text = "ReportTitle"
        Me.Label231.Top = 0.0!
        Me.Label231.Width = 10.0!
        '
        'lblDataSource
        '
        Me.lblDataSource.DataField = "DataSourceHeader"
        Me.lblDataSource.Height = 0.2291667!
        Me.lblDataSource.HyperLink = Nothing
        Me.lblDataSource.Left = 0!
        Me.lblDataSource.Name = "lblDataSource"
        Me.lblDataSource.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.lblDataSource.Tag = ""
        Me.lblDataSource.Text = "DataSourceHeader"
        Me.lblDataSource.Top = 0.2291667!
        Me.lblDataSource.Width = 10.0!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.2083333!
        Me.txtAgencyName.Left = 0!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.4583333!
        Me.txtAgencyName.Width = 10.0!
        '
        'txtSemester
        '
        Me.txtSemester.DataField = "Semester"
        Me.txtSemester.Height = 0.2083333!
        Me.txtSemester.Left = 0!
        Me.txtSemester.Name = "txtSemester"
        Me.txtSemester.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtSemester.Tag = ""
        Me.txtSemester.Text = "Semester"
        Me.txtSemester.Top = 0.6666667!
        Me.txtSemester.Width = 10.0!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "DateRange"
        Me.txtEffectiveDate.Height = 0.2083333!
        Me.txtEffectiveDate.Left = 0!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "DateRange"
        Me.txtEffectiveDate.Top = 0.875!
        Me.txtEffectiveDate.Width = 10.0!
        '
        'txtClassroomID_rptHeader
        '
        Me.txtClassroomID_rptHeader.DataField = "ClassroomID"
        Me.txtClassroomID_rptHeader.DistinctField = ""
        Me.txtClassroomID_rptHeader.Height = 0.2!
        Me.txtClassroomID_rptHeader.Left = 7.146!
        Me.txtClassroomID_rptHeader.Name = "txtClassroomID_rptHeader"
        Me.txtClassroomID_rptHeader.Style = "background-color: Salmon; color: Black"
        Me.txtClassroomID_rptHeader.SummaryGroup = ""
        Me.txtClassroomID_rptHeader.Text = "TextBox3"
        Me.txtClassroomID_rptHeader.Top = 0.135!
        Me.txtClassroomID_rptHeader.Visible = False
        Me.txtClassroomID_rptHeader.Width = 0.5640001!
        '
        'txtProgramID_rptHeader
        '
        Me.txtProgramID_rptHeader.DataField = "ProgramID"
        Me.txtProgramID_rptHeader.DistinctField = ""
        Me.txtProgramID_rptHeader.Height = 0.2!
        Me.txtProgramID_rptHeader.Left = 8.458!
        Me.txtProgramID_rptHeader.Name = "txtProgramID_rptHeader"
        Me.txtProgramID_rptHeader.Style = "background-color: Salmon; color: Black"
        Me.txtProgramID_rptHeader.SummaryGroup = ""
        Me.txtProgramID_rptHeader.Text = "TextBox3"
        Me.txtProgramID_rptHeader.Top = 0.135!
        Me.txtProgramID_rptHeader.Visible = False
        Me.txtProgramID_rptHeader.Width = 0.5430002!
        '
        'txtProviderID_rptHeader
        '
        Me.txtProviderID_rptHeader.DataField = "ProviderID"
        Me.txtProviderID_rptHeader.DistinctField = ""
        Me.txtProviderID_rptHeader.Height = 0.2!
        Me.txtProviderID_rptHeader.Left = 5.917!
        Me.txtProviderID_rptHeader.Name = "txtProviderID_rptHeader"
        Me.txtProviderID_rptHeader.Style = "background-color: Salmon; color: Black"
        Me.txtProviderID_rptHeader.SummaryGroup = ""
        Me.txtProviderID_rptHeader.Text = "TextBox3"
        Me.txtProviderID_rptHeader.Top = 0.135!
        Me.txtProviderID_rptHeader.Visible = False
        Me.txtProviderID_rptHeader.Width = 0.6670003!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label506, Me.Label500, Me.Box440, Me.Text441, Me.Box442, Me.Text443, Me.Box444, Me.Text445, Me.Box446, Me.Text447, Me.Box448, Me.Text449, Me.Box450, Me.Text451, Me.Box452, Me.Text453, Me.Box456, Me.Box457, Me.Text458, Me.Label459, Me.Label463, Me.Line464, Me.Box485, Me.Box489, Me.Box490, Me.Box491, Me.Box492, Me.Box493, Me.Box494, Me.Box495, Me.txtMonth1EndFooter, Me.Box499, Me.txtMonth2EndFooter, Me.txtMonth3EndFooter, Me.txtMonth4EndFooter, Me.txtMonth5EndFooter, Me.txtMonth6EndFooter})
        Me.ReportFooter.Height = 1.5!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label506
        '
        Me.Label506.Height = 0.3333333!
        Me.Label506.HyperLink = Nothing
        Me.Label506.Left = 7.5!
        Me.Label506.Name = "Label506"
        Me.Label506.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label506.Tag = ""
        Me.Label506.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enrollment"
        Me.Label506.Top = 0.6036667!
        Me.Label506.Width = 0.8333333!
        '
        'Label500
        '
        Me.Label500.Height = 0.1666667!
        Me.Label500.HyperLink = Nothing
        Me.Label500.Left = 2.5!
        Me.Label500.Name = "Label500"
        Me.Label500.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label500.Tag = ""
        Me.Label500.Text = "Month Ending"
        Me.Label500.Top = 0.562!
        Me.Label500.Width = 5.0!
        '
        'Box440
        '
        Me.Box440.BackColor = System.Drawing.Color.Black
        Me.Box440.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box440.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box440.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box440.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box440.Height = 0.1666667!
        Me.Box440.Left = 2.583333!
        Me.Box440.Name = "Box440"
        Me.Box440.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box440.Tag = ""
        Me.Box440.Top = 1.020333!
        Me.Box440.Width = 0.7083333!
        '
        'Text441
        '
        Me.Text441.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text441.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text441.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text441.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text441.DataField = "Month1"
        Me.Text441.Height = 0.1666667!
        Me.Text441.Left = 2.541666!
        Me.Text441.Name = "Text441"
        Me.Text441.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text441.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text441.Tag = ""
        Me.Text441.Text = "Month1"
        Me.Text441.Top = 0.9786667!
        Me.Text441.Width = 0.7083333!
        '
        'Box442
        '
        Me.Box442.BackColor = System.Drawing.Color.Black
        Me.Box442.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box442.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box442.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box442.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box442.Height = 0.1666667!
        Me.Box442.Left = 3.416666!
        Me.Box442.Name = "Box442"
        Me.Box442.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box442.Tag = ""
        Me.Box442.Top = 1.020333!
        Me.Box442.Width = 0.7083333!
        '
        'Text443
        '
        Me.Text443.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text443.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text443.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text443.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text443.DataField = "Month2"
        Me.Text443.Height = 0.1666667!
        Me.Text443.Left = 3.375!
        Me.Text443.Name = "Text443"
        Me.Text443.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text443.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text443.Tag = ""
        Me.Text443.Text = "Month2"
        Me.Text443.Top = 0.9786667!
        Me.Text443.Width = 0.7083333!
        '
        'Box444
        '
        Me.Box444.BackColor = System.Drawing.Color.Black
        Me.Box444.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box444.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box444.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box444.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box444.Height = 0.1666667!
        Me.Box444.Left = 4.25!
        Me.Box444.Name = "Box444"
        Me.Box444.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box444.Tag = ""
        Me.Box444.Top = 1.020333!
        Me.Box444.Width = 0.7083333!
        '
        'Text445
        '
        Me.Text445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text445.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text445.DataField = "Month3"
        Me.Text445.Height = 0.1666667!
        Me.Text445.Left = 4.208333!
        Me.Text445.Name = "Text445"
        Me.Text445.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text445.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text445.Tag = ""
        Me.Text445.Text = "Month3"
        Me.Text445.Top = 0.9786667!
        Me.Text445.Width = 0.7083333!
        '
        'Box446
        '
        Me.Box446.BackColor = System.Drawing.Color.Black
        Me.Box446.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box446.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box446.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box446.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box446.Height = 0.1666667!
        Me.Box446.Left = 5.083333!
        Me.Box446.Name = "Box446"
        Me.Box446.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box446.Tag = ""
        Me.Box446.Top = 1.020333!
        Me.Box446.Width = 0.7083333!
        '
        'Text447
        '
        Me.Text447.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text447.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text447.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text447.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text447.DataField = "Month4"
        Me.Text447.Height = 0.1666667!
        Me.Text447.Left = 5.041666!
        Me.Text447.Name = "Text447"
        Me.Text447.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text447.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text447.Tag = ""
        Me.Text447.Text = "Month4"
        Me.Text447.Top = 0.9786667!
        Me.Text447.Width = 0.7083333!
        '
        'Box448
        '
        Me.Box448.BackColor = System.Drawing.Color.Black
        Me.Box448.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box448.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box448.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box448.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box448.Height = 0.1666667!
        Me.Box448.Left = 5.916666!
        Me.Box448.Name = "Box448"
        Me.Box448.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box448.Tag = ""
        Me.Box448.Top = 1.020333!
        Me.Box448.Width = 0.7083333!
        '
        'Text449
        '
        Me.Text449.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text449.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text449.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text449.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text449.DataField = "Month5"
        Me.Text449.Height = 0.1666667!
        Me.Text449.Left = 5.875!
        Me.Text449.Name = "Text449"
        Me.Text449.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text449.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text449.Tag = ""
        Me.Text449.Text = "Month5"
        Me.Text449.Top = 0.9786667!
        Me.Text449.Width = 0.7083333!
        '
        'Box450
        '
        Me.Box450.BackColor = System.Drawing.Color.Black
        Me.Box450.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box450.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box450.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box450.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box450.Height = 0.1666667!
        Me.Box450.Left = 6.75!
        Me.Box450.Name = "Box450"
        Me.Box450.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box450.Tag = ""
        Me.Box450.Top = 1.020333!
        Me.Box450.Width = 0.7083333!
        '
        'Text451
        '
        Me.Text451.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text451.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text451.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text451.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text451.DataField = "Month6"
        Me.Text451.Height = 0.1666667!
        Me.Text451.Left = 6.708333!
        Me.Text451.Name = "Text451"
        Me.Text451.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text451.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text451.Tag = ""
        Me.Text451.Text = "Month6"
        Me.Text451.Top = 0.9786667!
        Me.Text451.Width = 0.7083333!
        '
        'Box452
        '
        Me.Box452.BackColor = System.Drawing.Color.Black
        Me.Box452.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box452.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box452.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box452.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box452.Height = 0.1666667!
        Me.Box452.Left = 7.583333!
        Me.Box452.Name = "Box452"
        Me.Box452.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box452.Tag = ""
        Me.Box452.Top = 1.020333!
        Me.Box452.Width = 0.7083333!
        '
        'Text453
        '
        Me.Text453.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text453.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text453.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text453.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text453.DataField = "CumulativeEnrollment"
        Me.Text453.Height = 0.1666667!
        Me.Text453.Left = 7.541666!
        Me.Text453.Name = "Text453"
        Me.Text453.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text453.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text453.Tag = ""
        Me.Text453.Text = "CumulativeEnrollment"
        Me.Text453.Top = 0.9786667!
        Me.Text453.Width = 0.7083333!
        '
        'Box456
        '
        Me.Box456.BackColor = System.Drawing.Color.Black
        Me.Box456.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box456.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box456.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box456.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box456.Height = 0.1666667!
        Me.Box456.Left = 7.583333!
        Me.Box456.Name = "Box456"
        Me.Box456.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box456.Tag = ""
        Me.Box456.Top = 1.312!
        Me.Box456.Width = 2.375!
        '
        'Box457
        '
        Me.Box457.BackColor = System.Drawing.Color.White
        Me.Box457.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box457.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box457.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box457.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box457.Height = 0.1666667!
        Me.Box457.Left = 7.541666!
        Me.Box457.Name = "Box457"
        Me.Box457.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box457.Tag = ""
        Me.Box457.Top = 1.270333!
        Me.Box457.Width = 2.375!
        '
        'Text458
        '
        Me.Text458.DataField = "CalculatedRevenue"
        Me.Text458.Height = 0.1458333!
        Me.Text458.Left = 8.833332!
        Me.Text458.Name = "Text458"
        Me.Text458.OutputFormat = resources.GetString("Text458.OutputFormat")
        Me.Text458.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text458.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text458.Tag = ""
        Me.Text458.Text = "CalculatedRevenue"
        Me.Text458.Top = 1.28075!
        Me.Text458.Width = 1.072917!
        '
        'Label459
        '
        Me.Label459.Height = 0.1458333!
        Me.Label459.HyperLink = Nothing
        Me.Label459.Left = 7.583333!
        Me.Label459.Name = "Label459"
        Me.Label459.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label459.Tag = ""
        Me.Label459.Text = "Calculated Revenue:"
        Me.Label459.Top = 1.28075!
        Me.Label459.Width = 1.208333!
        '
        'Label463
        '
        Me.Label463.Height = 0.1979167!
        Me.Label463.HyperLink = Nothing
        Me.Label463.Left = 0!
        Me.Label463.Name = "Label463"
        Me.Label463.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label463.Tag = ""
        Me.Label463.Text = "District Grand Total:"
        Me.Label463.Top = 0.0!
        Me.Label463.Width = 1.395833!
        '
        'Line464
        '
        Me.Line464.Height = 0.0!
        Me.Line464.Left = 0!
        Me.Line464.LineWeight = 0.0!
        Me.Line464.Name = "Line464"
        Me.Line464.Tag = ""
        Me.Line464.Top = 0.5!
        Me.Line464.Width = 9.989583!
        Me.Line464.X1 = 0!
        Me.Line464.X2 = 9.989583!
        Me.Line464.Y1 = 0.5!
        Me.Line464.Y2 = 0.5!
        '
        'Box485
        '
        Me.Box485.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box485.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box485.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box485.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box485.Height = 0.375!
        Me.Box485.Left = 0!
        Me.Box485.Name = "Box485"
        Me.Box485.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box485.Tag = ""
        Me.Box485.Top = 0.0!
        Me.Box485.Width = 1.708333!
        '
        'Box489
        '
        Me.Box489.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box489.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box489.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box489.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box489.Height = 0.2083333!
        Me.Box489.Left = 2.5!
        Me.Box489.Name = "Box489"
        Me.Box489.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box489.Tag = ""
        Me.Box489.Top = 0.7286667!
        Me.Box489.Width = 0.8333333!
        '
        'Box490
        '
        Me.Box490.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box490.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box490.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box490.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box490.Height = 0.2083333!
        Me.Box490.Left = 3.333333!
        Me.Box490.Name = "Box490"
        Me.Box490.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box490.Tag = ""
        Me.Box490.Top = 0.7286667!
        Me.Box490.Width = 0.8333333!
        '
        'Box491
        '
        Me.Box491.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box491.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box491.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box491.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box491.Height = 0.2083333!
        Me.Box491.Left = 4.166666!
        Me.Box491.Name = "Box491"
        Me.Box491.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box491.Tag = ""
        Me.Box491.Top = 0.7286667!
        Me.Box491.Width = 0.8333333!
        '
        'Box492
        '
        Me.Box492.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box492.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box492.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box492.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box492.Height = 0.2083333!
        Me.Box492.Left = 5.0!
        Me.Box492.Name = "Box492"
        Me.Box492.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box492.Tag = ""
        Me.Box492.Top = 0.7286667!
        Me.Box492.Width = 0.8333333!
        '
        'Box493
        '
        Me.Box493.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box493.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box493.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box493.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box493.Height = 0.2083333!
        Me.Box493.Left = 5.833333!
        Me.Box493.Name = "Box493"
        Me.Box493.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box493.Tag = ""
        Me.Box493.Top = 0.7286667!
        Me.Box493.Width = 0.8333333!
        '
        'Box494
        '
        Me.Box494.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box494.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box494.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box494.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box494.Height = 0.2083333!
        Me.Box494.Left = 6.666666!
        Me.Box494.Name = "Box494"
        Me.Box494.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box494.Tag = ""
        Me.Box494.Top = 0.7286667!
        Me.Box494.Width = 0.8333333!
        '
        'Box495
        '
        Me.Box495.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box495.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box495.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box495.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box495.Height = 0.375!
        Me.Box495.Left = 7.5!
        Me.Box495.Name = "Box495"
        Me.Box495.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box495.Tag = ""
        Me.Box495.Top = 0.562!
        Me.Box495.Width = 0.8333333!
        '
        'txtMonth1EndFooter
        '
        Me.txtMonth1EndFooter.DataField = "Month1End"
        Me.txtMonth1EndFooter.Height = 0.1666667!
        Me.txtMonth1EndFooter.Left = 2.541666!
        Me.txtMonth1EndFooter.Name = "txtMonth1EndFooter"
        Me.txtMonth1EndFooter.OutputFormat = resources.GetString("txtMonth1EndFooter.OutputFormat")
        Me.txtMonth1EndFooter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth1EndFooter.Tag = ""
        Me.txtMonth1EndFooter.Text = "Month1End"
        Me.txtMonth1EndFooter.Top = 0.7495!
        Me.txtMonth1EndFooter.Width = 0.75!
        '
        'Box499
        '
        Me.Box499.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Height = 0.1666667!
        Me.Box499.Left = 2.5!
        Me.Box499.Name = "Box499"
        Me.Box499.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box499.Tag = ""
        Me.Box499.Top = 0.562!
        Me.Box499.Width = 5.0!
        '
        'txtMonth2EndFooter
        '
        Me.txtMonth2EndFooter.DataField = "Month2End"
        Me.txtMonth2EndFooter.Height = 0.1666667!
        Me.txtMonth2EndFooter.Left = 3.375!
        Me.txtMonth2EndFooter.Name = "txtMonth2EndFooter"
        Me.txtMonth2EndFooter.OutputFormat = resources.GetString("txtMonth2EndFooter.OutputFormat")
        Me.txtMonth2EndFooter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth2EndFooter.Tag = ""
        Me.txtMonth2EndFooter.Text = "Month2End"
        Me.txtMonth2EndFooter.Top = 0.7495!
        Me.txtMonth2EndFooter.Width = 0.75!
        '
        'txtMonth3EndFooter
        '
        Me.txtMonth3EndFooter.DataField = "Month3End"
        Me.txtMonth3EndFooter.Height = 0.1666667!
        Me.txtMonth3EndFooter.Left = 4.208333!
        Me.txtMonth3EndFooter.Name = "txtMonth3EndFooter"
        Me.txtMonth3EndFooter.OutputFormat = resources.GetString("txtMonth3EndFooter.OutputFormat")
        Me.txtMonth3EndFooter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth3EndFooter.Tag = ""
        Me.txtMonth3EndFooter.Text = "Month3End"
        Me.txtMonth3EndFooter.Top = 0.7495!
        Me.txtMonth3EndFooter.Width = 0.75!
        '
        'txtMonth4EndFooter
        '
        Me.txtMonth4EndFooter.DataField = "Month4End"
        Me.txtMonth4EndFooter.Height = 0.1666667!
        Me.txtMonth4EndFooter.Left = 5.041666!
        Me.txtMonth4EndFooter.Name = "txtMonth4EndFooter"
        Me.txtMonth4EndFooter.OutputFormat = resources.GetString("txtMonth4EndFooter.OutputFormat")
        Me.txtMonth4EndFooter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth4EndFooter.Tag = ""
        Me.txtMonth4EndFooter.Text = "Month4End"
        Me.txtMonth4EndFooter.Top = 0.7495!
        Me.txtMonth4EndFooter.Width = 0.75!
        '
        'txtMonth5EndFooter
        '
        Me.txtMonth5EndFooter.DataField = "Month5End"
        Me.txtMonth5EndFooter.Height = 0.1666667!
        Me.txtMonth5EndFooter.Left = 5.875!
        Me.txtMonth5EndFooter.Name = "txtMonth5EndFooter"
        Me.txtMonth5EndFooter.OutputFormat = resources.GetString("txtMonth5EndFooter.OutputFormat")
        Me.txtMonth5EndFooter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth5EndFooter.Tag = ""
        Me.txtMonth5EndFooter.Text = "Month5End"
        Me.txtMonth5EndFooter.Top = 0.7495!
        Me.txtMonth5EndFooter.Width = 0.75!
        '
        'txtMonth6EndFooter
        '
        Me.txtMonth6EndFooter.DataField = "Month6End"
        Me.txtMonth6EndFooter.Height = 0.1666667!
        Me.txtMonth6EndFooter.Left = 6.708333!
        Me.txtMonth6EndFooter.Name = "txtMonth6EndFooter"
        Me.txtMonth6EndFooter.OutputFormat = resources.GetString("txtMonth6EndFooter.OutputFormat")
        Me.txtMonth6EndFooter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtMonth6EndFooter.Tag = ""
        Me.txtMonth6EndFooter.Text = "Month6End"
        Me.txtMonth6EndFooter.Top = 0.7495!
        Me.txtMonth6EndFooter.Width = 0.75!
        '
        'Group1_Header
        '
        Me.Group1_Header.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProgramName})
        Me.Group1_Header.DataField = "Group1_ID"
        Me.Group1_Header.Height = 0.2083!
        Me.Group1_Header.Name = "Group1_Header"
        '
        'txtProgramName
        '
        Me.txtProgramName.DataField = "Group1_Value"
        Me.txtProgramName.Height = 0.2083333!
        Me.txtProgramName.Left = 0.0!
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtProgramName.Tag = ""
        Me.txtProgramName.Text = "Group1_Value"
        Me.txtProgramName.Top = 0.0!
        Me.txtProgramName.Width = 10.0!
        '
        'Group1_Footer
        '
        Me.Group1_Footer.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box413, Me.Text414, Me.Box415, Me.Text416, Me.Box417, Me.Text418, Me.Box419, Me.Text420, Me.Box421, Me.Text422, Me.Box423, Me.Text424, Me.Box425, Me.Text426, Me.Box429, Me.Box430, Me.Text431, Me.Label432, Me.txtProgramNameSubtotal, Me.G1_Subtotal, Me.Line439, Me.Box427, Me.Text428})
        Me.Group1_Footer.Height = 0.6667!
        Me.Group1_Footer.Name = "Group1_Footer"
        '
        'Box413
        '
        Me.Box413.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Box413.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box413.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box413.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box413.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box413.Height = 0.1666667!
        Me.Box413.Left = 2.583333!
        Me.Box413.Name = "Box413"
        Me.Box413.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box413.Tag = ""
        Me.Box413.Top = 0.1145833!
        Me.Box413.Width = 0.7083333!
        '
        'Text414
        '
        Me.Text414.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub
End Class
