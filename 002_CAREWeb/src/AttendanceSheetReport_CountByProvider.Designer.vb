<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class AttendanceSheetReport_CountByProvider
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim OleDBDataSource4 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_CountByProvider))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box141 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box136 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProgram = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblChild = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblProvider = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamily = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtScheduleName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSchedule = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label107 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDueDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblReceivedBy = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtScheduleID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label102 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label106 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTimeSheetIDStart = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTimeSheetIDStop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCountByProvider = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box139 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label140 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LabelHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblDescription = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LabelFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamily, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReceivedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeSheetIDStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeSheetIDStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCountByProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line7})
        Me.PageHeader.Height = 0.5416667!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.417!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.08333334!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "color: #004080; font-size: 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Attendance Sheet Count by Provider"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 7.8125!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.083!
        Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.427!
        Me.Line7.Width = 7.8125!
        Me.Line7.X1 = 0.083!
        Me.Line7.X2 = 7.8955!
        Me.Line7.Y1 = 0.427!
        Me.Line7.Y2 = 0.427!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtID, Me.txtDescription, Me.Text11})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtID
        '
        Me.txtID.DataField = "ProviderID"
        Me.txtID.Height = 0.2083333!
        Me.txtID.Left = 0.08333334!
        Me.txtID.Name = "txtID"
        Me.txtID.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtID.Tag = ""
        Me.txtID.Text = "ProviderID"
        Me.txtID.Top = 0.04166667!
        Me.txtID.Width = 1.041667!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "ProviderName"
        Me.txtDescription.Height = 0.2083333!
        Me.txtDescription.Left = 1.208333!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "ProviderName"
        Me.txtDescription.Top = 0.04166667!
        Me.txtDescription.Width = 3.916667!
        '
        'Text11
        '
        Me.Text11.DataField = "TimeSheetCount"
        Me.Text11.Height = 0.2083333!
        Me.Text11.Left = 5.208333!
        Me.Text11.Name = "Text11"
        Me.Text11.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.Text11.Tag = ""
        Me.Text11.Text = "TimeSheetCount"
        Me.Text11.Top = 0.04166667!
        Me.Text11.Width = 1.041667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo2, Me.ReportInfo1, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.08263889!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.0!
        Me.Line16.Width = 7.8125!
        Me.Line16.X1 = 0.08263889!
        Me.Line16.X2 = 7.895139!
        Me.Line16.Y1 = 0.0!
        Me.Line16.Y2 = 0.0!
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.BackColor = System.Drawing.Color.White
        Me.CriteriaHeader.CanGrow = False
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label124, Me.Box141, Me.Box136, Me.txtProgramName, Me.lblProgram, Me.txtChildName, Me.lblChild, Me.txtProviderName, Me.lblProvider, Me.txtFamilyName, Me.lblFamily, Me.txtStartDate, Me.Label7, Me.txtStopDate, Me.Label19, Me.txtScheduleName, Me.lblSchedule, Me.Label36, Me.Label51, Me.txtFamilyStart, Me.Label107, Me.txtFamilyStop, Me.Label57, Me.txtChildStart, Me.Label74, Me.txtChildStop, Me.Label76, Me.txtProviderStart, Me.Label75, Me.txtProviderStop, Me.Label77, Me.Label82, Me.txtSpecialistName, Me.Label84, Me.Label42, Me.Label44, Me.Label87, Me.txtDueDate, Me.lblReceivedBy, Me.Label56, Me.Label94, Me.txtFamilyID, Me.Label96, Me.txtChildID, Me.Label98, Me.txtProviderID, Me.Label100, Me.txtScheduleID, Me.Label102, Me.txtProgramID, Me.Label104, Me.txtSpecialistID, Me.Label106, Me.txtTimeSheetIDStart, Me.Label118, Me.txtTimeSheetIDStop, Me.Label120, Me.txtCountByProvider, Me.Label14, Me.Label115, Me.Label109, Me.Label16, Me.Label18, Me.Label20, Me.Label26, Me.Label28, Me.Label30, Me.Label32, Me.Label116, Me.Label122, Me.Label129, Me.Label131, Me.Label135, Me.Label133, Me.Label138, Me.Box139, Me.Label140})
        Me.CriteriaHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.CriteriaHeader.Height = 3.0!
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Visible = False
        '
        'Box141
        '
        Me.Box141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box141.Height = 0.7083333!
        Me.Box141.Left = 6.583333!
        Me.Box141.Name = "Box141"
        Me.Box141.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box141.Tag = ""
        Me.Box141.Top = 1.083333!
        Me.Box141.Width = 1.291667!
        '
        'Box136
        '
        Me.Box136.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box136.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box136.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box136.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box136.Height = 0.9166667!
        Me.Box136.Left = 4.875!
        Me.Box136.Name = "Box136"
        Me.Box136.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box136.Tag = ""
        Me.Box136.Top = 0.0!
        Me.Box136.Width = 3.0!
        '
        'txtProgramName
        '
        Me.txtProgramName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramName.Height = 0.1666667!
        Me.txtProgramName.Left = 2.124305!
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtProgramName.Tag = ""
        Me.txtProgramName.Text = "=[Forms]![frptTimeSheet]![txtProgramName]"
        Me.txtProgramName.Top = 2.5!
        Me.txtProgramName.Width = 1.832639!
        '
        'lblProgram
        '
        Me.lblProgram.Height = 0.1666667!
        Me.lblProgram.HyperLink = Nothing
        Me.lblProgram.Left = 1.416667!
        Me.lblProgram.Name = "lblProgram"
        Me.lblProgram.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblProgram.Tag = ""
        Me.lblProgram.Text = "Name:"
        Me.lblProgram.Top = 2.5!
        Me.lblProgram.Width = 0.6659722!
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.7493055!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtChildName.Tag = "Source=LastName;DataType=19;Clear=-1"
        Me.txtChildName.Text = "=[Forms]![frptTimeSheet]![txtChildName]"
        Me.txtChildName.Top = 1.25!
        Me.txtChildName.Width = 1.916667!
        '
        'lblChild
        '
        Me.lblChild.Height = 0.1666667!
        Me.lblChild.HyperLink = Nothing
        Me.lblChild.Left = 0.08333334!
        Me.lblChild.Name = "lblChild"
        Me.lblChild.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblChild.Tag = ""
        Me.lblChild.Text = "Name:"
        Me.lblChild.Top = 1.25!
        Me.lblChild.Width = 0.6298611!
        '
        'txtProviderName
        '
        Me.txtProviderName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0.7493055!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderName.Tag = "Source=ProviderName;DataType=19;Clear=-1"
        Me.txtProviderName.Text = "=[Forms]![frptTimeSheet]![txtProviderName]"
        Me.txtProviderName.Top = 0.625!
        Me.txtProviderName.Width = 1.915972!
        '
        'lblProvider
        '
        Me.lblProvider.Height = 0.1666667!
        Me.lblProvider.HyperLink = Nothing
        Me.lblProvider.Left = 0.08333334!
        Me.lblProvider.Name = "lblProvider"
        Me.lblProvider.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblProvider.Tag = ""
        Me.lblProvider.Text = "Name:"
        Me.lblProvider.Top = 0.625!
        Me.lblProvider.Width = 0.6298611!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.7493055!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtFamilyName.Tag = "Source=LastName;DataType=19;Clear=-1"
        Me.txtFamilyName.Text = "=[Forms]![frptTimeSheet]![txtFamilyName]"
        Me.txtFamilyName.Top = 1.666667!
        Me.txtFamilyName.Width = 1.915278!
        '
        'lblFamily
        '
        Me.lblFamily.Height = 0.1666667!
        Me.lblFamily.HyperLink = Nothing
        Me.lblFamily.Left = 0.08333334!
        Me.lblFamily.Name = "lblFamily"
        Me.lblFamily.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblFamily.Tag = ""
        Me.lblFamily.Text = "Name:"
        Me.lblFamily.Top = 1.666667!
        Me.lblFamily.Width = 0.6298611!
        '
        'txtStartDate
        '
        Me.txtStartDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 0.75!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtStartDate.Tag = "EnableMode=12;Edited=0;DataType=8;Clear=-1;SourceCriteria=StartDate"
        Me.txtStartDate.Text = "=[Forms]![frptTimeSheet]![txtStartDate]"
        Me.txtStartDate.Top = 0.0!
        Me.txtStartDate.Width = 0.6229166!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.08333334!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Start Date:"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 0.6298611!
        '
        'txtStopDate
        '
        Me.txtStopDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStopDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStopDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStopDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 2.125!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtStopDate.Tag = "EnableMode=12;Edited=0;DataType=8;Clear=-1;SourceCriteria=StopDate"
        Me.txtStopDate.Text = "=[Forms]![frptTimeSheet]![txtStopDate]"
        Me.txtStopDate.Top = 0.0!
        Me.txtStopDate.Width = 0.6229166!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.416667!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "Stop Date:"
        Me.Label19.Top = 0.0!
        Me.Label19.Width = 0.6666667!
        '
        'txtScheduleName
        '
        Me.txtScheduleName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleName.Height = 0.1666667!
        Me.txtScheduleName.Left = 2.124305!
        Me.txtScheduleName.Name = "txtScheduleName"
        Me.txtScheduleName.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtScheduleName.Tag = "Source=ProviderName;DataType=19;Clear=-1"
        Me.txtScheduleName.Text = "=[Forms]![frptTimeSheet]![txtScheduleName]"
        Me.txtScheduleName.Top = 2.083333!
        Me.txtScheduleName.Width = 1.832639!
        '
        'lblSchedule
        '
        Me.lblSchedule.Height = 0.1666667!
        Me.lblSchedule.HyperLink = Nothing
        Me.lblSchedule.Left = 1.416667!
        Me.lblSchedule.Name = "lblSchedule"
        Me.lblSchedule.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblSchedule.Tag = ""
        Me.lblSchedule.Text = "Name:"
        Me.lblSchedule.Top = 2.083333!
        Me.lblSchedule.Width = 0.6659722!
        '
        'Label36
        '
        Me.Label36.Height = 0.1666667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 5.145833!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Preview"
        Me.Label36.Top = 0.25!
        Me.Label36.Width = 1.103472!
        '
        'Label51
        '
        Me.Label51.Height = 0.1666667!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 5.125!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label51.Tag = ""
        Me.Label51.Text = "Print Data Only"
        Me.Label51.Top = 0.6666667!
        Me.Label51.Width = 1.124306!
        '
        'txtFamilyStart
        '
        Me.txtFamilyStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyStart.Height = 0.1666667!
        Me.txtFamilyStart.Left = 3.041667!
        Me.txtFamilyStart.Name = "txtFamilyStart"
        Me.txtFamilyStart.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtFamilyStart.Tag = ""
        Me.txtFamilyStart.Text = "=[Forms]![frptTimeSheet]![txtFamilyStart]"
        Me.txtFamilyStart.Top = 1.666667!
        Me.txtFamilyStart.Width = 0.6666667!
        '
        'Label107
        '
        Me.Label107.Height = 0.1666667!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 2.707639!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label107.Tag = ""
        Me.Label107.Text = "Start:"
        Me.Label107.Top = 1.666667!
        Me.Label107.Width = 0.2965278!
        '
        'txtFamilyStop
        '
        Me.txtFamilyStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyStop.Height = 0.1666667!
        Me.txtFamilyStop.Left = 4.083333!
        Me.txtFamilyStop.Name = "txtFamilyStop"
        Me.txtFamilyStop.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtFamilyStop.Tag = ""
        Me.txtFamilyStop.Text = "=[Forms]![frptTimeSheet]![txtFamilyStop]"
        Me.txtFamilyStop.Top = 1.666667!
        Me.txtFamilyStop.Width = 0.6666667!
        '
        'Label57
        '
        Me.Label57.Height = 0.1666667!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 3.749305!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Stop:"
        Me.Label57.Top = 1.666667!
        Me.Label57.Width = 0.2965278!
        '
        'txtChildStart
        '
        Me.txtChildStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStart.Height = 0.1666667!
        Me.txtChildStart.Left = 3.041667!
        Me.txtChildStart.Name = "txtChildStart"
        Me.txtChildStart.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtChildStart.Tag = ""
        Me.txtChildStart.Text = "=[Forms]![frptTimeSheet]![txtChildStart]"
        Me.txtChildStart.Top = 1.25!
        Me.txtChildStart.Width = 0.6666667!
        '
        'Label74
        '
        Me.Label74.Height = 0.1666667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 2.707639!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Start:"
        Me.Label74.Top = 1.25!
        Me.Label74.Width = 0.2965278!
        '
        'txtChildStop
        '
        Me.txtChildStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStop.Height = 0.1666667!
        Me.txtChildStop.Left = 4.083333!
        Me.txtChildStop.Name = "txtChildStop"
        Me.txtChildStop.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtChildStop.Tag = ""
        Me.txtChildStop.Text = "=[Forms]![frptTimeSheet]![txtChildStop]"
        Me.txtChildStop.Top = 1.25!
        Me.txtChildStop.Width = 0.6666667!
        '
        'Label76
        '
        Me.Label76.Height = 0.1666667!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 3.749305!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label76.Tag = ""
        Me.Label76.Text = "Stop:"
        Me.Label76.Top = 1.25!
        Me.Label76.Width = 0.2965278!
        '
        'txtProviderStart
        '
        Me.txtProviderStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStart.Height = 0.1666667!
        Me.txtProviderStart.Left = 3.041667!
        Me.txtProviderStart.Name = "txtProviderStart"
        Me.txtProviderStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderStart.Tag = ""
        Me.txtProviderStart.Text = "=[Forms]![frptTimeSheet]![txtProviderStart]"
        Me.txtProviderStart.Top = 0.625!
        Me.txtProviderStart.Width = 0.6666667!
        '
        'Label75
        '
        Me.Label75.Height = 0.1666667!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 2.708333!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label75.Tag = ""
        Me.Label75.Text = "Start:"
        Me.Label75.Top = 0.625!
        Me.Label75.Width = 0.2965278!
        '
        'txtProviderStop
        '
        Me.txtProviderStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderStop.Height = 0.1666667!
        Me.txtProviderStop.Left = 4.083333!
        Me.txtProviderStop.Name = "txtProviderStop"
        Me.txtProviderStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderStop.Tag = ""
        Me.txtProviderStop.Text = "=[Forms]![frptTimeSheet]![txtProviderStop]"
        Me.txtProviderStop.Top = 0.625!
        Me.txtProviderStop.Width = 0.6666667!
        '
        'Label77
        '
        Me.Label77.Height = 0.1666667!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 3.75!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Stop:"
        Me.Label77.Top = 0.625!
        Me.Label77.Width = 0.2965278!
        '
        'Label82
        '
        Me.Label82.Height = 0.1666667!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 5.145833!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label82.Tag = ""
        Me.Label82.Text = "Print Slip Sheet"
        Me.Label82.Top = 0.4583333!
        Me.Label82.Width = 1.104167!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistName.Height = 0.1666667!
        Me.txtSpecialistName.Left = 2.124305!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtSpecialistName.Tag = "Source=ProviderName;DataType=19;Clear=-1"
        Me.txtSpecialistName.Text = "=[Forms]![frptTimeSheet]![txtSpecialistName]"
        Me.txtSpecialistName.Top = 1.875!
        Me.txtSpecialistName.Width = 1.832639!
        '
        'Label84
        '
        Me.Label84.Height = 0.1666667!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 1.416667!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label84.Tag = ""
        Me.Label84.Text = "Name:"
        Me.Label84.Top = 1.875!
        Me.Label84.Width = 0.6659722!
        '
        'Label42
        '
        Me.Label42.Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 5.145833!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label42.Tag = ""
        Me.Label42.Text = "Cert. Start && Stop Dates"
        Me.Label42.Top = 1.333333!
        Me.Label42.Width = 1.270833!
        '
        'Label44
        '
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.145833!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Family Termination Date"
        Me.Label44.Top = 1.75!
        Me.Label44.Width = 1.270833!
        '
        'Label87
        '
        Me.Label87.Height = 0.1666667!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 5.145833!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label87.Tag = ""
        Me.Label87.Text = "Child Termination Date"
        Me.Label87.Top = 1.541667!
        Me.Label87.Width = 1.270833!
        '
        'txtDueDate
        '
        Me.txtDueDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDueDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDueDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDueDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDueDate.Height = 0.1666667!
        Me.txtDueDate.Left = 0.75!
        Me.txtDueDate.Name = "txtDueDate"
        Me.txtDueDate.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtDueDate.Tag = ""
        Me.txtDueDate.Text = "=[Forms]![frptTimeSheet]![txtDueDate]"
        Me.txtDueDate.Top = 0.2083333!
        Me.txtDueDate.Width = 0.6229166!
        '
        'lblReceivedBy
        '
        Me.lblReceivedBy.Height = 0.1666667!
        Me.lblReceivedBy.HyperLink = Nothing
        Me.lblReceivedBy.Left = 0.08333334!
        Me.lblReceivedBy.Name = "lblReceivedBy"
        Me.lblReceivedBy.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.lblReceivedBy.Tag = ""
        Me.lblReceivedBy.Text = "Due Date:"
        Me.lblReceivedBy.Top = 0.2083333!
        Me.lblReceivedBy.Width = 0.6298611!
        '
        'Label56
        '
        Me.Label56.Height = 0.1666667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 6.688194!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Log Job"
        Me.Label56.Top = 0.4583333!
        Me.Label56.Width = 1.020139!
        '
        'Label94
        '
        Me.Label94.Height = 0.1666667!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 6.688194!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label94.Tag = ""
        Me.Label94.Text = "Print Blank"
        Me.Label94.Top = 0.25!
        Me.Label94.Width = 1.020139!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 0.75!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtFamilyID.Tag = "Source=FamilyID;DataType=19;Clear=-1"
        Me.txtFamilyID.Text = "=[Forms]![frptTimeSheet]![txtFamilyID]"
        Me.txtFamilyID.Top = 1.458333!
        Me.txtFamilyID.Width = 0.6229166!
        '
        'Label96
        '
        Me.Label96.Height = 0.1666667!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 0.08333334!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label96.Tag = ""
        Me.Label96.Text = "Family ID:"
        Me.Label96.Top = 1.458333!
        Me.Label96.Width = 0.6298611!
        '
        'txtChildID
        '
        Me.txtChildID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 0.75!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtChildID.Tag = "Source=ChildID;DataType=19;Clear=-1"
        Me.txtChildID.Text = "=[Forms]![frptTimeSheet]![txtChildID]"
        Me.txtChildID.Top = 1.041667!
        Me.txtChildID.Width = 0.6229166!
        '
        'Label98
        '
        Me.Label98.Height = 0.1666667!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 0.08333334!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label98.Tag = ""
        Me.Label98.Text = "Child ID:"
        Me.Label98.Top = 1.041667!
        Me.Label98.Width = 0.6298611!
        '
        'txtProviderID
        '
        Me.txtProviderID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderID.Height = 0.1666667!
        Me.txtProviderID.Left = 0.75!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderID.Tag = "Source=ProviderID;DataType=19;Clear=-1"
        Me.txtProviderID.Text = "=[Forms]![frptTimeSheet]![txtProviderID]"
        Me.txtProviderID.Top = 0.4166667!
        Me.txtProviderID.Width = 0.6229166!
        '
        'Label100
        '
        Me.Label100.Height = 0.1666667!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 0.08333334!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label100.Tag = ""
        Me.Label100.Text = "Provider ID:"
        Me.Label100.Top = 0.4166667!
        Me.Label100.Width = 0.6298611!
        '
        'txtScheduleID
        '
        Me.txtScheduleID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleID.Height = 0.1666667!
        Me.txtScheduleID.Left = 0.75!
        Me.txtScheduleID.Name = "txtScheduleID"
        Me.txtScheduleID.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtScheduleID.Tag = "Source=ScheduleID;DataType=19;Clear=-1"
        Me.txtScheduleID.Text = "=[Forms]![frptTimeSheet]![txtScheduleID]"
        Me.txtScheduleID.Top = 2.083333!
        Me.txtScheduleID.Width = 0.6229166!
        '
        'Label102
        '
        Me.Label102.Height = 0.1666667!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 0.08333334!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label102.Tag = ""
        Me.Label102.Text = "Sch. ID:"
        Me.Label102.Top = 2.083333!
        Me.Label102.Width = 0.6243055!
        '
        'txtProgramID
        '
        Me.txtProgramID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProgramID.Height = 0.1666667!
        Me.txtProgramID.Left = 0.7493055!
        Me.txtProgramID.Name = "txtProgramID"
        Me.txtProgramID.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtProgramID.Tag = "Source=ProgramID;DataType=19;Clear=-1"
        Me.txtProgramID.Text = "=[Forms]![frptTimeSheet]![txtProgramID]"
        Me.txtProgramID.Top = 2.5!
        Me.txtProgramID.Width = 0.6229166!
        '
        'Label104
        '
        Me.Label104.Height = 0.1666667!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.08333334!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label104.Tag = ""
        Me.Label104.Text = "Prog. ID:"
        Me.Label104.Top = 2.5!
        Me.Label104.Width = 0.6243055!
        '
        'txtSpecialistID
        '
        Me.txtSpecialistID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialistID.Height = 0.1666667!
        Me.txtSpecialistID.Left = 0.75!
        Me.txtSpecialistID.Name = "txtSpecialistID"
        Me.txtSpecialistID.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 8pt; font-weight: nor" &
    "mal; text-align: left; ddo-char-set: 1"
        Me.txtSpecialistID.Tag = "Source=SpecialistID;DataType=19;Clear=-1"
        Me.txtSpecialistID.Text = "=[Forms]![frptTimeSheet]![txtSpecialistID]"
        Me.txtSpecialistID.Top = 1.875!
        Me.txtSpecialistID.Width = 0.6229166!
        '
        'Label106
        '
        Me.Label106.Height = 0.1666667!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 0.08333334!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label106.Tag = ""
        Me.Label106.Text = "Spec. ID:"
        Me.Label106.Top = 1.875!
        Me.Label106.Width = 0.6243055!
        '
        'txtTimeSheetIDStart
        '
        Me.txtTimeSheetIDStart.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStart.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStart.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStart.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStart.Height = 0.1666667!
        Me.txtTimeSheetIDStart.Left = 3.083333!
        Me.txtTimeSheetIDStart.Name = "txtTimeSheetIDStart"
        Me.txtTimeSheetIDStart.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtTimeSheetIDStart.Tag = ""
        Me.txtTimeSheetIDStart.Text = "=[Forms]![frptTimeSheet]![txtTimeSheetIDStart]"
        Me.txtTimeSheetIDStart.Top = 2.75!
        Me.txtTimeSheetIDStart.Width = 0.5!
        '
        'Label118
        '
        Me.Label118.Height = 0.1666667!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 2.583333!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label118.Tag = ""
        Me.Label118.Text = "Start ID:"
        Me.Label118.Top = 2.75!
        Me.Label118.Width = 0.4583333!
        '
        'txtTimeSheetIDStop
        '
        Me.txtTimeSheetIDStop.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStop.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStop.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStop.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTimeSheetIDStop.Height = 0.1666667!
        Me.txtTimeSheetIDStop.Left = 4.124306!
        Me.txtTimeSheetIDStop.Name = "txtTimeSheetIDStop"
        Me.txtTimeSheetIDStop.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtTimeSheetIDStop.Tag = ""
        Me.txtTimeSheetIDStop.Text = "=[Forms]![frptTimeSheet]![txtTimeSheetIDStop]"
        Me.txtTimeSheetIDStop.Top = 2.75!
        Me.txtTimeSheetIDStop.Width = 0.625!
        '
        'Label120
        '
        Me.Label120.Height = 0.1666667!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 3.624305!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label120.Tag = ""
        Me.Label120.Text = "Stop ID:"
        Me.Label120.Top = 2.75!
        Me.Label120.Width = 0.4576389!
        '
        'txtCountByProvider
        '
        Me.txtCountByProvider.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCountByProvider.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCountByProvider.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCountByProvider.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCountByProvider.Height = 0.1666667!
        Me.txtCountByProvider.Left = 6.916667!
        Me.txtCountByProvider.Name = "txtCountByProvider"
        Me.txtCountByProvider.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-" &
    "size: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtCountByProvider.Tag = "Source=FamilyID;DataType=19;Clear=-1"
        Me.txtCountByProvider.Text = "=[Forms]![frptTimeSheet_CountByProvider]![txtCountByProvider]"
        Me.txtCountByProvider.Top = 2.75!
        Me.txtCountByProvider.Width = 0.3326389!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.958333!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Attendance Sheet Count by Provider:"
        Me.Label14.Top = 2.75!
        Me.Label14.Width = 1.921528!
        '
        'Label115
        '
        Me.Label115.Height = 0.1770833!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 6.666667!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label115.Tag = ""
        Me.Label115.Text = "Provider:"
        Me.Label115.Top = 1.333333!
        Me.Label115.Width = 0.5104167!
        '
        'Label109
        '
        Me.Label109.Height = 0.1770833!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 6.666667!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label109.Tag = ""
        Me.Label109.Text = "Family:"
        Me.Label109.Top = 1.541667!
        Me.Label109.Width = 0.5!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.416667!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Division:"
        Me.Label16.Top = 0.2083333!
        Me.Label16.Width = 0.6715278!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 4.958333!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Sort By:"
        Me.Label18.Top = 2.458333!
        Me.Label18.Width = 0.5416667!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.416667!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Premium:"
        Me.Label20.Top = 2.291667!
        Me.Label20.Width = 0.6659722!
        '
        'Label26
        '
        Me.Label26.Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.08333334!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Variable:"
        Me.Label26.Top = 2.291667!
        Me.Label26.Width = 0.6243055!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.08333334!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Classroom:"
        Me.Label28.Top = 0.8333333!
        Me.Label28.Width = 0.6298611!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 1.416667!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Multi. Sites:"
        Me.Label30.Top = 0.4166667!
        Me.Label30.Width = 0.6715278!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 2.125!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Prov.Type:"
        Me.Label32.Top = 0.8333333!
        Me.Label32.Width = 0.6298611!
        '
        'Label124
        '
        Me.Label124.Height = 0.1666667!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 6.59375!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label124.Tag = ""
        Me.Label124.Text = "Print Address:"
        Me.Label124.Top = 1.09375!
        Me.Label124.Width = 1.28125!
        '
        'Label116
        '
        Me.Label116.Height = 0.1666667!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 2.125!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label116.Tag = ""
        Me.Label116.Text = "Reprint "
        Me.Label116.Top = 2.75!
        Me.Label116.Width = 0.4166667!
        '
        'Label122
        '
        Me.Label122.Height = 0.1666667!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 0.2291667!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label122.Tag = ""
        Me.Label122.Text = "Generate ID/status entry"
        Me.Label122.Top = 2.75!
        Me.Label122.Width = 1.3125!
        '
        'Label129
        '
        Me.Label129.Height = 0.1666667!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 4.885417!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label129.Tag = ""
        Me.Label129.Text = "Print Options:"
        Me.Label129.Top = 0.01041667!
        Me.Label129.Width = 2.989583!
        '
        'Label131
        '
        Me.Label131.Height = 0.1666667!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 4.958333!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label131.Tag = ""
        Me.Label131.Text = "Print previously printed timesheets?"
        Me.Label131.Top = 2.166667!
        Me.Label131.Width = 1.921528!
        '
        'Label135
        '
        Me.Label135.Height = 0.1666667!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 6.916667!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label135.Tag = ""
        Me.Label135.Text = "No"
        Me.Label135.Top = 2.166667!
        Me.Label135.Width = 0.2083333!
        '
        'Label133
        '
        Me.Label133.Height = 0.1666667!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 7.375!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label133.Tag = ""
        Me.Label133.Text = "Yes"
        Me.Label133.Top = 2.166667!
        Me.Label133.Width = 0.25!
        '
        'Label138
        '
        Me.Label138.Height = 0.1666667!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 7.290278!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label138.Tag = ""
        Me.Label138.Text = "or more"
        Me.Label138.Top = 2.75!
        Me.Label138.Width = 0.4583333!
        '
        'Box139
        '
        Me.Box139.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box139.Height = 0.9166667!
        Me.Box139.Left = 4.875!
        Me.Box139.Name = "Box139"
        Me.Box139.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box139.Tag = ""
        Me.Box139.Top = 1.083333!
        Me.Box139.Width = 1.625!
        '
        'Label140
        '
        Me.Label140.Height = 0.1666667!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 4.885417!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "background-color: Silver; color: Black; font-family: Microsoft Sans Serif; font-s" &
    "ize: 8pt; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label140.Tag = ""
        Me.Label140.Text = "Limit Time Sheet Printing By:"
        Me.Label140.Top = 1.09375!
        Me.Label140.Width = 1.614583!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0.0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        '
        'LabelHeader
        '
        Me.LabelHeader.BackColor = System.Drawing.Color.White
        Me.LabelHeader.CanGrow = False
        Me.LabelHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblID, Me.lblDescription, Me.Label10, Me.Line9})
        Me.LabelHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.LabelHeader.Height = 0.4!
        Me.LabelHeader.Name = "LabelHeader"
        '
        'lblID
        '
        Me.lblID.Height = 0.2916667!
        Me.lblID.HyperLink = Nothing
        Me.lblID.Left = 0.08402777!
        Me.lblID.Name = "lblID"
        Me.lblID.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblID.Tag = ""
        Me.lblID.Text = "Provider ID"
        Me.lblID.Top = 0.08333334!
        Me.lblID.Width = 1.041667!
        '
        'lblDescription
        '
        Me.lblDescription.Height = 0.2916667!
        Me.lblDescription.HyperLink = Nothing
        Me.lblDescription.Left = 1.209028!
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.lblDescription.Tag = ""
        Me.lblDescription.Text = "Provider Name"
        Me.lblDescription.Top = 0.08333334!
        Me.lblDescription.Width = 1.541667!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.08263889!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.375!
        Me.Line9.Width = 7.8125!
        Me.Line9.X1 = 0.08263889!
        Me.Line9.X2 = 7.895139!
        Me.Line9.Y1 = 0.375!
        Me.Line9.Y2 = 0.375!
        '
        'Label10
        '
        Me.Label10.Height = 0.2916667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.209028!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Count"
        Me.Label10.Top = 0.08333334!
        Me.Label10.Width = 1.041667!
        '
        'LabelFooter
        '
        Me.LabelFooter.Height = 0.0!
        Me.LabelFooter.Name = "LabelFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.879!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.04!
        Me.ReportInfo2.Width = 2.0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.101!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.04!
        Me.ReportInfo1.Width = 1.885!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.653!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.041!
        Me.Label119.Width = 0.7565833!
        '
        'AttendanceSheetReport_CountByProvider
        '
        Me.MasterReport = False
        OleDBDataSource4.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource4.SQL = "Select * from [qrptTimeSheet_CountByProvider]"
        Me.DataSource = OleDBDataSource4
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.LabelHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.LabelFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
            "10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamily, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReceivedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeSheetIDStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimeSheetIDStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCountByProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Box141 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box136 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblProgram As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblChild As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblProvider As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblFamily As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtScheduleName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblSchedule As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtDueDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblReceivedBy As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtScheduleID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSpecialistID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtTimeSheetIDStart As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtTimeSheetIDStop As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtCountByProvider As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label129 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label135 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label133 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box139 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LabelHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents lblID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblDescription As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents LabelFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
