<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SignInSheetReport_AbsenceType
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SignInSheetReport_AbsenceType))
        Dim OleDBDataSource3 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.AbsenceTypeCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AbsenceType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Excused = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label291 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label288 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label289 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label290 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label293 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label294 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label295 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.AbsenceTypeCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbsenceType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Excused, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.ColumnCount = 2
        Me.Detail1.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.AbsenceTypeCode, Me.AbsenceType, Me.Excused})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'AbsenceTypeCode
        '
        Me.AbsenceTypeCode.DataField = "AbsenceTypeCode"
        Me.AbsenceTypeCode.Height = 0.1666667!
        Me.AbsenceTypeCode.Left = 0.04166667!
        Me.AbsenceTypeCode.Name = "AbsenceTypeCode"
        Me.AbsenceTypeCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.AbsenceTypeCode.Tag = ""
        Me.AbsenceTypeCode.Text = "AbsenceTypeCode"
        Me.AbsenceTypeCode.Top = 0.0!
        Me.AbsenceTypeCode.Width = 0.5!
        '
        'AbsenceType
        '
        Me.AbsenceType.DataField = "AbsenceType"
        Me.AbsenceType.Height = 0.1666667!
        Me.AbsenceType.Left = 1.333333!
        Me.AbsenceType.Name = "AbsenceType"
        Me.AbsenceType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.AbsenceType.Tag = ""
        Me.AbsenceType.Text = "AbsenceType"
        Me.AbsenceType.Top = 0.0!
        Me.AbsenceType.Width = 1.665972!
        '
        'Excused
        '
        Me.Excused.DataField = "Excused"
        Me.Excused.Height = 0.1666667!
        Me.Excused.Left = 0.5833333!
        Me.Excused.Name = "Excused"
        Me.Excused.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Excused.Tag = ""
        Me.Excused.Text = "Excused"
        Me.Excused.Top = 0.0!
        Me.Excused.Width = 0.7083333!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label291, Me.Label288, Me.Label289, Me.Label290, Me.Label293, Me.Label294, Me.Label295})
        Me.ReportHeader.Height = 0.4583333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'Label291
        '
        Me.Label291.Height = 0.2083333!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 0.0!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label291.Tag = ""
        Me.Label291.Text = "ABSENCE TYPE LEGEND"
        Me.Label291.Top = 0.0!
        Me.Label291.Width = 7.0!
        '
        'Label288
        '
        Me.Label288.Height = 0.1666667!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 0.04166667!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Code"
        Me.Label288.Top = 0.25!
        Me.Label288.Width = 0.5!
        '
        'Label289
        '
        Me.Label289.Height = 0.1666667!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 1.333333!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label289.Tag = ""
        Me.Label289.Text = "Description"
        Me.Label289.Top = 0.25!
        Me.Label289.Width = 1.665972!
        '
        'Label290
        '
        Me.Label290.Height = 0.1666667!
        Me.Label290.HyperLink = Nothing
        Me.Label290.Left = 0.5833333!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label290.Tag = ""
        Me.Label290.Text = "Excused"
        Me.Label290.Top = 0.25!
        Me.Label290.Width = 0.7083333!
        '
        'Label293
        '
        Me.Label293.Height = 0.1666667!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 3.541667!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label293.Tag = ""
        Me.Label293.Text = "Code"
        Me.Label293.Top = 0.25!
        Me.Label293.Width = 0.5!
        '
        'Label294
        '
        Me.Label294.Height = 0.1666667!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 4.833333!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label294.Tag = ""
        Me.Label294.Text = "Description"
        Me.Label294.Top = 0.25!
        Me.Label294.Width = 1.665972!
        '
        'Label295
        '
        Me.Label295.Height = 0.1666667!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 4.083333!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label295.Tag = ""
        Me.Label295.Text = "Excused"
        Me.Label295.Top = 0.25!
        Me.Label295.Width = 0.7083333!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'SignInSheetReport_AbsenceType
        '
        Me.MasterReport = False
        OleDBDataSource3.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsample\Documents\CARERepor" &
    "t2000(5.18p1).mdb"
        OleDBDataSource3.SQL = "Select * from [qrptSignInSheet_subAbsenceType]"
        Me.DataSource = OleDBDataSource3
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.AbsenceTypeCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbsenceType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Excused, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label290, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label294, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label295, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents AbsenceTypeCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents AbsenceType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Excused As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents Label291 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label288 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label289 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label290 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label293 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label294 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label295 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
End Class
