<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EnrollmentActivityReport_Program
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EnrollmentActivityReport_Program))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text82 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramBeginningEnrollment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramEntries = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramLefts = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text87 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramTurnOver = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text89 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line151 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box137 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box138 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box139 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box140 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box141 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box142 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtGrandTotalBeginningEnrollment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGrandTotalEntries = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGrandTotalLefts = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text146 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text147 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text148 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Text82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramBeginningEnrollment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramLefts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramTurnOver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotalBeginningEnrollment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotalEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotalLefts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text148, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text82, Me.txtProgramBeginningEnrollment, Me.txtProgramEntries, Me.txtProgramLefts, Me.Text87, Me.txtProgramTurnOver, Me.Text89, Me.Line151})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Text82
        '
        Me.Text82.DataField = "ProgramName"
        Me.Text82.Height = 0.1666667!
        Me.Text82.Left = 0.375!
        Me.Text82.Name = "Text82"
        Me.Text82.Style = "background-color: White; color: Black; font-size: 8pt; font-style: italic; font" &
    "-weight: bold; text-align: left"
        Me.Text82.Tag = ""
        Me.Text82.Text = "ProgramName"
        Me.Text82.Top = 0.04166667!
        Me.Text82.Width = 2.333333!
        '
        'txtProgramBeginningEnrollment
        '
        Me.txtProgramBeginningEnrollment.DataField = "BeginningEnrollment"
        Me.txtProgramBeginningEnrollment.Height = 0.1666667!
        Me.txtProgramBeginningEnrollment.Left = 3.166667!
        Me.txtProgramBeginningEnrollment.Name = "txtProgramBeginningEnrollment"
        Me.txtProgramBeginningEnrollment.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtProgramBeginningEnrollment.Tag = ""
        Me.txtProgramBeginningEnrollment.Text = "BeginningEnrollment"
        Me.txtProgramBeginningEnrollment.Top = 0.04166667!
        Me.txtProgramBeginningEnrollment.Width = 0.625!
        '
        'txtProgramEntries
        '
        Me.txtProgramEntries.DataField = "Entries"
        Me.txtProgramEntries.Height = 0.1666667!
        Me.txtProgramEntries.Left = 3.90625!
        Me.txtProgramEntries.Name = "txtProgramEntries"
        Me.txtProgramEntries.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtProgramEntries.Tag = ""
        Me.txtProgramEntries.Text = "Entries"
        Me.txtProgramEntries.Top = 0.04166667!
        Me.txtProgramEntries.Width = 0.625!
        '
        'txtProgramLefts
        '
        Me.txtProgramLefts.DataField = "Lefts"
        Me.txtProgramLefts.Height = 0.1666667!
        Me.txtProgramLefts.Left = 4.635417!
        Me.txtProgramLefts.Name = "txtProgramLefts"
        Me.txtProgramLefts.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtProgramLefts.Tag = ""
        Me.txtProgramLefts.Text = "Lefts"
        Me.txtProgramLefts.Top = 0.04166667!
        Me.txtProgramLefts.Width = 0.625!
        '
        'Text87
        '
        Me.Text87.DataField = "EndingEnrollment"
        Me.Text87.Height = 0.1666667!
        Me.Text87.Left = 5.364583!
        Me.Text87.Name = "Text87"
        Me.Text87.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text87.Tag = ""
        Me.Text87.Text = "=([BeginningEnrollment]+[Entries])-[Lefts]"
        Me.Text87.Top = 0.04166667!
        Me.Text87.Width = 0.625!
        '
        'txtProgramTurnOver
        '
        Me.txtProgramTurnOver.DataField = "ProgramTurnover"
        Me.txtProgramTurnOver.Height = 0.1666667!
        Me.txtProgramTurnOver.Left = 6.104167!
        Me.txtProgramTurnOver.Name = "txtProgramTurnOver"
        Me.txtProgramTurnOver.OutputFormat = resources.GetString("txtProgramTurnOver.OutputFormat")
        Me.txtProgramTurnOver.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtProgramTurnOver.Tag = ""
        Me.txtProgramTurnOver.Text = "=IIf([txtProgramBeginningEnrollment]<>0,([txtProgramEntries]+[txtProgramlefts])/[" &
    "txtProgramBeginningEnrollment],"""")"
        Me.txtProgramTurnOver.Top = 0.04166667!
        Me.txtProgramTurnOver.Width = 0.625!
        '
        'Text89
        '
        Me.Text89.DataField = "TotalServed"
        Me.Text89.Height = 0.1666667!
        Me.Text89.Left = 6.854167!
        Me.Text89.Name = "Text89"
        Me.Text89.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text89.Tag = ""
        Me.Text89.Text = "TotalServed"
        Me.Text89.Top = 0.04166667!
        Me.Text89.Width = 0.625!
        '
        'Line151
        '
        Me.Line151.Height = 0.0!
        Me.Line151.Left = 3.166667!
        Me.Line151.LineWeight = 0.0!
        Me.Line151.Name = "Line151"
        Me.Line151.Tag = ""
        Me.Line151.Top = 0.21875!
        Me.Line151.Width = 4.458333!
        Me.Line151.X1 = 3.166667!
        Me.Line151.X2 = 7.625!
        Me.Line151.Y1 = 0.21875!
        Me.Line151.Y2 = 0.21875!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label118, Me.Box137, Me.Box138, Me.Box139, Me.Box140, Me.Box141, Me.Box142, Me.txtGrandTotalBeginningEnrollment, Me.txtGrandTotalEntries, Me.txtGrandTotalLefts, Me.Text146, Me.Text147, Me.Text148})
        Me.ReportFooter.Height = 0.2916667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label118
        '
        Me.Label118.Height = 0.2083333!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 0.08333334!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label118.Tag = ""
        Me.Label118.Text = "Grand Totals"
        Me.Label118.Top = 0.04166667!
        Me.Label118.Width = 1.208333!
        '
        'Box137
        '
        Me.Box137.BackColor = System.Drawing.Color.Black
        Me.Box137.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box137.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box137.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box137.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box137.Height = 0.1666667!
        Me.Box137.Left = 6.916667!
        Me.Box137.Name = "Box137"
        Me.Box137.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box137.Tag = ""
        Me.Box137.Top = 0.09375!
        Me.Box137.Width = 0.6145833!
        '
        'Box138
        '
        Me.Box138.BackColor = System.Drawing.Color.Black
        Me.Box138.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box138.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box138.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box138.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box138.Height = 0.1666667!
        Me.Box138.Left = 6.166667!
        Me.Box138.Name = "Box138"
        Me.Box138.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box138.Tag = ""
        Me.Box138.Top = 0.09375!
        Me.Box138.Width = 0.6145833!
        '
        'Box139
        '
        Me.Box139.BackColor = System.Drawing.Color.Black
        Me.Box139.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Height = 0.1666667!
        Me.Box139.Left = 5.427083!
        Me.Box139.Name = "Box139"
        Me.Box139.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box139.Tag = ""
        Me.Box139.Top = 0.09375!
        Me.Box139.Width = 0.6145833!
        '
        'Box140
        '
        Me.Box140.BackColor = System.Drawing.Color.Black
        Me.Box140.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box140.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box140.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box140.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box140.Height = 0.1666667!
        Me.Box140.Left = 4.6875!
        Me.Box140.Name = "Box140"
        Me.Box140.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box140.Tag = ""
        Me.Box140.Top = 0.09375!
        Me.Box140.Width = 0.6145833!
        '
        'Box141
        '
        Me.Box141.BackColor = System.Drawing.Color.Black
        Me.Box141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Height = 0.1666667!
        Me.Box141.Left = 3.229167!
        Me.Box141.Name = "Box141"
        Me.Box141.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box141.Tag = ""
        Me.Box141.Top = 0.09375!
        Me.Box141.Width = 0.6145833!
        '
        'Box142
        '
        Me.Box142.BackColor = System.Drawing.Color.Black
        Me.Box142.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box142.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box142.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box142.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box142.Height = 0.1666667!
        Me.Box142.Left = 3.96875!
        Me.Box142.Name = "Box142"
        Me.Box142.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box142.Tag = ""
        Me.Box142.Top = 0.09375!
        Me.Box142.Width = 0.6145833!
        '
        'txtGrandTotalBeginningEnrollment
        '
        Me.txtGrandTotalBeginningEnrollment.DataField = "BeginningEnrollment"
        Me.txtGrandTotalBeginningEnrollment.Height = 0.1666667!
        Me.txtGrandTotalBeginningEnrollment.Left = 3.166667!
        Me.txtGrandTotalBeginningEnrollment.Name = "txtGrandTotalBeginningEnrollment"
        Me.txtGrandTotalBeginningEnrollment.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtGrandTotalBeginningEnrollment.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtGrandTotalBeginningEnrollment.Tag = ""
        Me.txtGrandTotalBeginningEnrollment.Text = "=Sum([BeginningEnrollment])"
        Me.txtGrandTotalBeginningEnrollment.Top = 0.05208333!
        Me.txtGrandTotalBeginningEnrollment.Width = 0.625!
        '
        'txtGrandTotalEntries
        '
        Me.txtGrandTotalEntries.DataField = "Entries"
        Me.txtGrandTotalEntries.Height = 0.1666667!
        Me.txtGrandTotalEntries.Left = 3.90625!
        Me.txtGrandTotalEntries.Name = "txtGrandTotalEntries"
        Me.txtGrandTotalEntries.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtGrandTotalEntries.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtGrandTotalEntries.Tag = ""
        Me.txtGrandTotalEntries.Text = "=Sum([Entries])"
        Me.txtGrandTotalEntries.Top = 0.05208333!
        Me.txtGrandTotalEntries.Width = 0.625!
        '
        'txtGrandTotalLefts
        '
        Me.txtGrandTotalLefts.DataField = "Lefts"
        Me.txtGrandTotalLefts.Height = 0.1666667!
        Me.txtGrandTotalLefts.Left = 4.635417!
        Me.txtGrandTotalLefts.Name = "txtGrandTotalLefts"
        Me.txtGrandTotalLefts.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtGrandTotalLefts.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtGrandTotalLefts.Tag = ""
        Me.txtGrandTotalLefts.Text = "=Sum([Lefts])"
        Me.txtGrandTotalLefts.Top = 0.05208333!
        Me.txtGrandTotalLefts.Width = 0.625!
        '
        'Text146
        '
        Me.Text146.DataField = "EndingEnrollment"
        Me.Text146.Height = 0.1666667!
        Me.Text146.Left = 5.364583!
        Me.Text146.Name = "Text146"
        Me.Text146.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text146.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text146.Tag = ""
        Me.Text146.Text = "=Sum(([BeginningEnrollment]+[Entries])-[Lefts])"
        Me.Text146.Top = 0.05208333!
        Me.Text146.Width = 0.625!
        '
        'Text147
        '
        Me.Text147.DataField = "ProgramTurnover"
        Me.Text147.Height = 0.1666667!
        Me.Text147.Left = 6.104167!
        Me.Text147.Name = "Text147"
        Me.Text147.OutputFormat = resources.GetString("Text147.OutputFormat")
        Me.Text147.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text147.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.None
        Me.Text147.Tag = ""
        Me.Text147.Text = "=IIf([txtGrandTotalBeginningEnrollment]<>0,([txtGrandTotalEntries]+[txtGrandTotallef" &
    "ts])/[txtGrandTotalBeginningEnrollment],"""")"
        Me.Text147.Top = 0.05208333!
        Me.Text147.Width = 0.625!
        '
        'Text148
        '
        Me.Text148.DataField = "TotalServed"
        Me.Text148.Height = 0.1666667!
        Me.Text148.Left = 6.854167!
        Me.Text148.Name = "Text148"
        Me.Text148.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text148.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text148.Tag = ""
        Me.Text148.Text = "=Sum([TotalServed])"
        Me.Text148.Top = 0.05208333!
        Me.Text148.Width = 0.625!
        '
        'EnrollmentActivityReport_Program
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports" &
    "2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptEnrollmentActivity_subProgram]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.708333!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramBeginningEnrollment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramEntries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramLefts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramTurnOver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotalBeginningEnrollment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotalEntries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotalLefts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text148, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Text82 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramBeginningEnrollment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramEntries As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramLefts As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text87 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgramTurnOver As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text89 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line151 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box137 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box138 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box139 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box140 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box141 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box142 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtGrandTotalBeginningEnrollment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtGrandTotalEntries As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtGrandTotalLefts As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text146 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text147 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text148 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        Dim beginning As Double = Convert.ToDouble(Me.txtGrandTotalBeginningEnrollment.Value)
        If beginning <> 0 Then
            Me.Text147.Value = (Convert.ToDouble(Me.txtGrandTotalEntries.Value) + Convert.ToDouble(Me.txtGrandTotalLefts.Value)) / beginning
        Else
            Me.Text147.Value = ""
        End If
    End Sub
End Class
