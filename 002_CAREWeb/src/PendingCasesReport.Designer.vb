<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PendingCasesReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PendingCasesReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgram = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtApplicationReceived = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCompletedDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDaysPending = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPendingDaysHighlight = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ApplicationStatusHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtApplicationStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line64 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ApplicationStatusFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SpecialistIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblUnassigned = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SpecialistIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApplicationReceived, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompletedDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaysPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPendingDaysHighlight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApplicationStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUnassigned, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20})
        Me.PageHeader.Height = 0.53125!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.04166667!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Pending Cases Report"
        Me.lblTitle.Top = 0.04166667!
        Me.lblTitle.Width = 3.875!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 0.04166667!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.4895833!
        Me.Line19.Width = 7.78125!
        Me.Line19.X1 = 0.04166667!
        Me.Line19.X2 = 7.822917!
        Me.Line19.Y1 = 0.4895833!
        Me.Line19.Y2 = 0.4895833!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 0.04166667!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.53125!
        Me.Line20.Width = 7.78125!
        Me.Line20.X1 = 0.04166667!
        Me.Line20.X2 = 7.822917!
        Me.Line20.Y1 = 0.53125!
        Me.Line20.Y2 = 0.53125!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCaseNumber, Me.txtFamilyID, Me.txtPrimaryParentName, Me.txtProgram, Me.txtApplicationReceived, Me.txtCompletedDate, Me.txtDaysPending, Me.txtPendingDaysHighlight})
        Me.Detail.Height = 0.1875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtCaseNumber
        '
        Me.txtCaseNumber.CanGrow = False
        Me.txtCaseNumber.DataField = "CaseNumber"
        Me.txtCaseNumber.Height = 0.1875!
        Me.txtCaseNumber.Left = 2.791667!
        Me.txtCaseNumber.Name = "txtCaseNumber"
        Me.txtCaseNumber.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtCaseNumber.Tag = ""
        Me.txtCaseNumber.Text = "CaseNumber"
        Me.txtCaseNumber.Top = 0.0!
        Me.txtCaseNumber.Width = 0.8958333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.CanGrow = False
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1875!
        Me.txtFamilyID.Left = 2.166667!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 0.625!
        '
        'txtPrimaryParentName
        '
        Me.txtPrimaryParentName.CanGrow = False
        Me.txtPrimaryParentName.DataField = "PrimaryParentName"
        Me.txtPrimaryParentName.Height = 0.1875!
        Me.txtPrimaryParentName.Left = 0.4583333!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "PrimaryParentName"
        Me.txtPrimaryParentName.Top = 0.0!
        Me.txtPrimaryParentName.Width = 1.707667!
        '
        'txtProgram
        '
        Me.txtProgram.CanGrow = False
        Me.txtProgram.DataField = "ProgramName"
        Me.txtProgram.Height = 0.1875!
        Me.txtProgram.Left = 3.6875!
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtProgram.Tag = ""
        Me.txtProgram.Text = "ProgramName"
        Me.txtProgram.Top = 0.0!
        Me.txtProgram.Width = 1.864583!
        '
        'txtApplicationReceived
        '
        Me.txtApplicationReceived.CanGrow = False
        Me.txtApplicationReceived.DataField = "ApplicationReceivedDate"
        Me.txtApplicationReceived.Height = 0.1875!
        Me.txtApplicationReceived.Left = 5.552083!
        Me.txtApplicationReceived.Name = "txtApplicationReceived"
        Me.txtApplicationReceived.OutputFormat = resources.GetString("txtApplicationReceived.OutputFormat")
        Me.txtApplicationReceived.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtApplicationReceived.Tag = ""
        Me.txtApplicationReceived.Text = "ApplicationReceivedDate"
        Me.txtApplicationReceived.Top = 0.0!
        Me.txtApplicationReceived.Width = 0.8645833!
        '
        'txtCompletedDate
        '
        Me.txtCompletedDate.CanGrow = False
        Me.txtCompletedDate.DataField = "CompletedDate"
        Me.txtCompletedDate.Height = 0.1875!
        Me.txtCompletedDate.Left = 6.415972!
        Me.txtCompletedDate.Name = "txtCompletedDate"
        Me.txtCompletedDate.OutputFormat = resources.GetString("txtCompletedDate.OutputFormat")
        Me.txtCompletedDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtCompletedDate.Tag = ""
        Me.txtCompletedDate.Text = "CompletedDate"
        Me.txtCompletedDate.Top = 0.0!
        Me.txtCompletedDate.Width = 0.8333333!
        '
        'txtDaysPending
        '
        Me.txtDaysPending.CanGrow = False
        Me.txtDaysPending.DataField = "DaysPending"
        Me.txtDaysPending.Height = 0.1875!
        Me.txtDaysPending.Left = 7.218056!
        Me.txtDaysPending.Name = "txtDaysPending"
        Me.txtDaysPending.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtDaysPending.Tag = ""
        Me.txtDaysPending.Text = "DaysPending"
        Me.txtDaysPending.Top = 0.0!
        Me.txtDaysPending.Width = 0.5833333!
        '
        'txtPendingDaysHighlight
        '
        Me.txtPendingDaysHighlight.DataField = "PendingDaysHighlight"
        Me.txtPendingDaysHighlight.Height = 0.1666667!
        Me.txtPendingDaysHighlight.Left = 0.0!
        Me.txtPendingDaysHighlight.Name = "txtPendingDaysHighlight"
        Me.txtPendingDaysHighlight.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtPendingDaysHighlight.Tag = ""
        Me.txtPendingDaysHighlight.Text = "Highlight"
        Me.txtPendingDaysHighlight.Top = 0.0!
        Me.txtPendingDaysHighlight.Visible = False
        Me.txtPendingDaysHighlight.Width = 0.2083333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.3541667!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.04166667!
        Me.Line32.Width = 7.822917!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 7.822917!
        Me.Line32.Y1 = 0.04166667!
        Me.Line32.Y2 = 0.04166667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.154!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.698!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.154!
        Me.ReportInfo2.Width = 3.125!
        '
        'ApplicationStatusHeader
        '
        Me.ApplicationStatusHeader.BackColor = System.Drawing.Color.White
        Me.ApplicationStatusHeader.CanGrow = False
        Me.ApplicationStatusHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtApplicationStatus, Me.Line64})
        Me.ApplicationStatusHeader.DataField = "ApplicationStatus"
        Me.ApplicationStatusHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ApplicationStatusHeader.Height = 0.3645833!
        Me.ApplicationStatusHeader.Name = "ApplicationStatusHeader"
        '
        'txtApplicationStatus
        '
        Me.txtApplicationStatus.DataField = "ApplicationStatus"
        Me.txtApplicationStatus.Height = 0.25!
        Me.txtApplicationStatus.Left = 0.042!
        Me.txtApplicationStatus.Name = "txtApplicationStatus"
        Me.txtApplicationStatus.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "4pt; font-weight: normal; text-align: left"
        Me.txtApplicationStatus.Tag = ""
        Me.txtApplicationStatus.Text = "ApplicationStatus"
        Me.txtApplicationStatus.Top = 0.104!
        Me.txtApplicationStatus.Width = 3.541667!
        '
        'Line64
        '
        Me.Line64.Height = 0!
        Me.Line64.Left = 0.04166667!
        Me.Line64.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line64.LineWeight = 1.0!
        Me.Line64.Name = "Line64"
        Me.Line64.Tag = ""
        Me.Line64.Top = 0.3541667!
        Me.Line64.Width = 7.780556!
        Me.Line64.X1 = 0.04166667!
        Me.Line64.X2 = 7.822222!
        Me.Line64.Y1 = 0.3541667!
        Me.Line64.Y2 = 0.3541667!
        '
        'ApplicationStatusFooter
        '
        Me.ApplicationStatusFooter.Height = 0!
        Me.ApplicationStatusFooter.Name = "ApplicationStatusFooter"
        Me.ApplicationStatusFooter.Visible = False
        '
        'SpecialistIDHeader
        '
        Me.SpecialistIDHeader.BackColor = System.Drawing.Color.White
        Me.SpecialistIDHeader.CanGrow = False
        Me.SpecialistIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblUnassigned, Me.Label3, Me.txtSpecialistName, Me.txtSpecialistID})
        Me.SpecialistIDHeader.DataField = "SpecialistID"
        Me.SpecialistIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.SpecialistIDHeader.Height = 0.2708333!
        Me.SpecialistIDHeader.Name = "SpecialistIDHeader"
        '
        'lblUnassigned
        '
        Me.lblUnassigned.Height = 0.2291667!
        Me.lblUnassigned.HyperLink = Nothing
        Me.lblUnassigned.Left = 1.0!
        Me.lblUnassigned.Name = "lblUnassigned"
        Me.lblUnassigned.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "1pt; font-weight: bold; text-align: left"
        Me.lblUnassigned.Tag = "DetachedLabel"
        Me.lblUnassigned.Text = "Unassigned"
        Me.lblUnassigned.Top = 0.04166667!
        Me.lblUnassigned.Visible = False
        Me.lblUnassigned.Width = 2.583333!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.2083333!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Specialist:"
        Me.Label3.Top = 0.04166667!
        Me.Label3.Width = 0.7916667!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.2083333!
        Me.txtSpecialistName.Left = 1.0!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "1pt; font-weight: normal; text-align: left"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 0.04166667!
        Me.txtSpecialistName.Width = 2.583333!
        '
        'txtSpecialistID
        '
        Me.txtSpecialistID.DataField = "SpecialistID"
        Me.txtSpecialistID.Height = 0.1666667!
        Me.txtSpecialistID.Left = 3.666667!
        Me.txtSpecialistID.Name = "txtSpecialistID"
        Me.txtSpecialistID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtSpecialistID.Tag = ""
        Me.txtSpecialistID.Text = "SpecialistID"
        Me.txtSpecialistID.Top = 0.05208333!
        Me.txtSpecialistID.Visible = False
        Me.txtSpecialistID.Width = 1.031333!
        '
        'SpecialistIDFooter
        '
        Me.SpecialistIDFooter.Height = 0!
        Me.SpecialistIDFooter.Name = "SpecialistIDFooter"
        Me.SpecialistIDFooter.Visible = False
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.CanGrow = False
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Line1})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.KeepTogether = True
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.1875!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.4576!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Client's Name"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.0521!
        '
        'Label2
        '
        Me.Label2.Height = 0.1875!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.166!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Fam. ID"
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 0.6042!
        '
        'Label4
        '
        Me.Label4.Height = 0.1875!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.7917!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Case Number"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 0.8541!
        '
        'Label5
        '
        Me.Label5.Height = 0.1875!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.6875!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Program"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.875!
        '
        'Label6
        '
        Me.Label6.Height = 0.1875!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 5.5521!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Received"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.7917!
        '
        'Label7
        '
        Me.Label7.Height = 0.1875!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.4153!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Completed"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 0.7708!
        '
        'Label8
        '
        Me.Label8.Height = 0.1875!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 7.2181!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Pending"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.5938!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.458!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.187!
        Me.Line1.Width = 7.36525!
        Me.Line1.X1 = 0.458!
        Me.Line1.X2 = 7.82325!
        Me.Line1.Y1 = 0.187!
        Me.Line1.Y2 = 0.187!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Height = 0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        Me.FamilyIDFooter.Visible = False
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.544!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.164!
        Me.Label119.Width = 0.7565833!
        '
        'PendingCasesReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=SQLNCLI10.1;Integrated Security=SSPI;Persist Security Info=False;User I" &
    "D="""";Initial Catalog= thunderball_development;Data Source=dbserver.example\SQL2005" &
    ";Initial File Name="""";Server SPN="""""
        OleDBDataSource1.SQL = "EXEC srptPendingCases 0, 0, 0, '97', 0, '1/1/05', '1/1/12'"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.3!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.8438!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ApplicationStatusHeader)
        Me.Sections.Add(Me.SpecialistIDHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.SpecialistIDFooter)
        Me.Sections.Add(Me.ApplicationStatusFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApplicationReceived, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompletedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaysPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPendingDaysHighlight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApplicationStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUnassigned, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPrimaryParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtApplicationReceived As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCompletedDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDaysPending As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPendingDaysHighlight As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ApplicationStatusHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtApplicationStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line64 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ApplicationStatusFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SpecialistIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents lblUnassigned As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSpecialistID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SpecialistIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
End Class
