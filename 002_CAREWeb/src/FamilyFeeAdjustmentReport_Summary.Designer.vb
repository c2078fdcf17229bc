<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamilyFeeAdjustmentReport_Summary
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the report designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyFeeAdjustmentReport_Summary))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtPaymentStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CareTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Total = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RealCareTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RealProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.RealTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.AdjustmentTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Line50 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FamilyNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CareTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealCareTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdjustmentTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label15, Me.Label14, Me.Label13, Me.Label12, Me.Label11, Me.Label10, Me.Label9, Me.Label8, Me.Label7, Me.Label6, Me.Label4, Me.Label3, Me.Line2, Me.Label2, Me.Label5, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Line3, Me.Line4, Me.TextBox2, Me.Label20})
        Me.PageHeader.Height = 0.9690001!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label15
        '
        Me.Label15.Height = 0.177!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 9.167001!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.Label15.Text = "Total"
        Me.Label15.Top = 0.73!
        Me.Label15.Width = 0.8329992!
        '
        'Label14
        '
        Me.Label14.Height = 0.177!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 8.458002!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.Label14.Text = "Total"
        Me.Label14.Top = 0.73!
        Me.Label14.Width = 0.646!
        '
        'Label13
        '
        Me.Label13.Height = 0.177!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 7.917!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label13.Text = "Prog ID"
        Me.Label13.Top = 0.73!
        Me.Label13.Width = 0.5409999!
        '
        'Label12
        '
        Me.Label12.Height = 0.177!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 7.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label12.Text = "Care Time"
        Me.Label12.Top = 0.73!
        Me.Label12.Width = 0.917!
        '
        'Label11
        '
        Me.Label11.Height = 0.177!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.083!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.Label11.Text = "Total"
        Me.Label11.Top = 0.73!
        Me.Label11.Width = 0.6459999!
        '
        'Label10
        '
        Me.Label10.Height = 0.177!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.542!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label10.Text = "Prog ID"
        Me.Label10.Top = 0.73!
        Me.Label10.Width = 0.5409999!
        '
        'Label9
        '
        Me.Label9.Height = 0.177!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.625!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label9.Text = "Care Time"
        Me.Label9.Top = 0.73!
        Me.Label9.Width = 0.9170003!
        '
        'Label8
        '
        Me.Label8.Height = 0.177!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.875!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label8.Text = "Date"
        Me.Label8.Top = 0.73!
        Me.Label8.Width = 0.7499999!
        '
        'Label7
        '
        Me.Label7.Height = 0.177!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.594!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label7.Text = "Name"
        Me.Label7.Top = 0.73!
        Me.Label7.Width = 1.281!
        '
        'Label6
        '
        Me.Label6.Height = 0.177!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.135!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label6.Text = "ID"
        Me.Label6.Top = 0.7300001!
        Me.Label6.Width = 0.4590001!
        '
        'Label4
        '
        Me.Label4.Height = 0.177!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.5!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label4.Text = "Name"
        Me.Label4.Top = 0.73!
        Me.Label4.Width = 1.635!
        '
        'Label3
        '
        Me.Label3.Height = 0.177!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label3.Text = "ID"
        Me.Label3.Top = 0.73!
        Me.Label3.Width = 0.5!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.907!
        Me.Line2.Width = 10.0!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.0!
        Me.Line2.Y1 = 0.907!
        Me.Line2.Y2 = 0.907!
        '
        'Label2
        '
        Me.Label2.Height = 0.177!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label2.Text = "Family"
        Me.Label2.Top = 0.553!
        Me.Label2.Width = 2.135!
        '
        'Label5
        '
        Me.Label5.Height = 0.177!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.135!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.Label5.Text = "Child"
        Me.Label5.Top = 0.553!
        Me.Label5.Width = 1.74!
        '
        'Label16
        '
        Me.Label16.Height = 0.177!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 9.167001!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.Label16.Text = "Adjustment"
        Me.Label16.Top = 0.553!
        Me.Label16.Width = 0.822999!
        '
        'Label17
        '
        Me.Label17.Height = 0.177!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.625!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label17.Text = "Billed"
        Me.Label17.Top = 0.553!
        Me.Label17.Width = 2.104!
        '
        'Label18
        '
        Me.Label18.Height = 0.177!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 7.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label18.Text = "Actual"
        Me.Label18.Top = 0.553!
        Me.Label18.Width = 2.104!
        '
        'Label19
        '
        Me.Label19.Height = 0.4167!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Navy; font-size: 24pt; ddo-char-set: 1"
        Me.Label19.Text = "Family Fee Adjustment"
        Me.Label19.Top = 0!
        Me.Label19.Width = 4.4063!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineColor = System.Drawing.Color.Navy
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.4170001!
        Me.Line3.Width = 10.0!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.0!
        Me.Line3.Y1 = 0.4170001!
        Me.Line3.Y2 = 0.4170001!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.4795001!
        Me.Line4.Width = 10.0!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 10.0!
        Me.Line4.Y1 = 0.4795001!
        Me.Line4.Y2 = 0.4795001!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "TransactionDate"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 9.083!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "TransactionDate"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.9166667!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 6.781!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "background-color: White; color: #004080; font-size: 9pt; font-weight: normal; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Transaction Date:"
        Me.Label20.Top = 0.0!
        Me.Label20.Width = 2.260334!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPaymentStartDate, Me.txtChildName, Me.txtChildID, Me.CareTime, Me.ProgramID, Me.Total, Me.RealCareTime, Me.RealProgramID, Me.RealTotal, Me.AdjustmentTotal})
        Me.Detail.Height = 0.25!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtPaymentStartDate
        '
        Me.txtPaymentStartDate.DataField = "StartDate"
        Me.txtPaymentStartDate.Height = 0.1666667!
        Me.txtPaymentStartDate.Left = 3.875!
        Me.txtPaymentStartDate.Name = "txtPaymentStartDate"
        Me.txtPaymentStartDate.OutputFormat = resources.GetString("txtPaymentStartDate.OutputFormat")
        Me.txtPaymentStartDate.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtPaymentStartDate.Tag = "Source=StartDate"
        Me.txtPaymentStartDate.Text = "StartDate"
        Me.txtPaymentStartDate.Top = 0.0!
        Me.txtPaymentStartDate.Width = 0.75!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 2.59375!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtChildName.Tag = "Source=ChildName"
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.28125!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 2.135417!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.0!
        Me.txtChildID.Width = 0.4583333!
        '
        'CareTime
        '
        Me.CareTime.DataField = "CareTime"
        Me.CareTime.Height = 0.1666667!
        Me.CareTime.Left = 4.625!
        Me.CareTime.Name = "CareTime"
        Me.CareTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.CareTime.Tag = ""
        Me.CareTime.Text = "CareTime"
        Me.CareTime.Top = 0.0!
        Me.CareTime.Width = 0.9166667!
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 0.1666667!
        Me.ProgramID.Left = 5.541667!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.ProgramID.Tag = ""
        Me.ProgramID.Text = "ProgramID"
        Me.ProgramID.Top = 0.0!
        Me.ProgramID.Width = 0.5416667!
        '
        'Total
        '
        Me.Total.DataField = "Total"
        Me.Total.Height = 0.1666667!
        Me.Total.Left = 6.083333!
        Me.Total.Name = "Total"
        Me.Total.OutputFormat = resources.GetString("Total.OutputFormat")
        Me.Total.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.Total.Tag = ""
        Me.Total.Text = "Total"
        Me.Total.Top = 0.0!
        Me.Total.Width = 0.6458333!
        '
        'RealCareTime
        '
        Me.RealCareTime.DataField = "RealCareTime"
        Me.RealCareTime.Height = 0.1666667!
        Me.RealCareTime.Left = 7.0!
        Me.RealCareTime.Name = "RealCareTime"
        Me.RealCareTime.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.RealCareTime.Tag = ""
        Me.RealCareTime.Text = "RealCareTime"
        Me.RealCareTime.Top = 0.0!
        Me.RealCareTime.Width = 0.9166667!
        '
        'RealProgramID
        '
        Me.RealProgramID.DataField = "RealProgramID"
        Me.RealProgramID.Height = 0.1666667!
        Me.RealProgramID.Left = 7.916667!
        Me.RealProgramID.Name = "RealProgramID"
        Me.RealProgramID.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.RealProgramID.Tag = ""
        Me.RealProgramID.Text = "RealProgramID"
        Me.RealProgramID.Top = 0.0!
        Me.RealProgramID.Width = 0.5416667!
        '
        'RealTotal
        '
        Me.RealTotal.DataField = "RealTotal"
        Me.RealTotal.Height = 0.1666667!
        Me.RealTotal.Left = 8.458333!
        Me.RealTotal.Name = "RealTotal"
        Me.RealTotal.OutputFormat = resources.GetString("RealTotal.OutputFormat")
        Me.RealTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.RealTotal.Tag = ""
        Me.RealTotal.Text = "RealTotal"
        Me.RealTotal.Top = 0.0!
        Me.RealTotal.Width = 0.6458333!
        '
        'AdjustmentTotal
        '
        Me.AdjustmentTotal.DataField = "AdjustmentTotal"
        Me.AdjustmentTotal.Height = 0.1666667!
        Me.AdjustmentTotal.Left = 9.166667!
        Me.AdjustmentTotal.Name = "AdjustmentTotal"
        Me.AdjustmentTotal.OutputFormat = resources.GetString("AdjustmentTotal.OutputFormat")
        Me.AdjustmentTotal.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-s" &
    "et: 1"
        Me.AdjustmentTotal.Tag = ""
        Me.AdjustmentTotal.Text = "AdjustmentTotal"
        Me.AdjustmentTotal.Top = 0.0!
        Me.AdjustmentTotal.Width = 0.8333333!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo2, Me.ReportInfo1, Me.Label21})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.0!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.01266667!
        Me.Line16.Width = 10.0!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 10.0!
        Me.Line16.Y1 = 0.01266667!
        Me.Line16.Y2 = 0.01266667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.875!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.0!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; " &
    "font-weight: normal; ddo-char-set: 1"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.1667!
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
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line50, Me.Text44, Me.Label45})
        Me.ReportFooter.Height = 0.3333333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Line50
        '
        Me.Line50.Height = 0.0!
        Me.Line50.Left = 8.25!
        Me.Line50.LineWeight = 1.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Tag = ""
        Me.Line50.Top = 0.125!
        Me.Line50.Width = 1.75!
        Me.Line50.X1 = 8.25!
        Me.Line50.X2 = 10.0!
        Me.Line50.Y1 = 0.125!
        Me.Line50.Y2 = 0.125!
        '
        'Text44
        '
        Me.Text44.DataField = "AdjustmentTotal"
        Me.Text44.Height = 0.1666667!
        Me.Text44.Left = 9.083333!
        Me.Text44.Name = "Text44"
        Me.Text44.OutputFormat = resources.GetString("Text44.OutputFormat")
        Me.Text44.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 1"
        Me.Text44.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text44.Tag = "Source=GFT"
        Me.Text44.Text = "AdjustmentTotal"
        Me.Text44.Top = 0.1666667!
        Me.Text44.Width = 0.9166667!
        '
        'Label45
        '
        Me.Label45.Height = 0.1666667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 8.25!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "background-color: White; color: #004080; font-size: 9pt; font-weight: normal; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Grand Total:"
        Me.Label45.Top = 0.1666667!
        Me.Label45.Width = 0.7916667!
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtParentName, Me.txtFamilyID})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'txtParentName
        '
        Me.txtParentName.DataField = "FamilyName"
        Me.txtParentName.Height = 0.1666667!
        Me.txtParentName.Left = 0.5!
        Me.txtParentName.Name = "txtParentName"
        Me.txtParentName.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtParentName.Tag = ""
        Me.txtParentName.Text = "FamilyName"
        Me.txtParentName.Top = 0.0!
        Me.txtParentName.Width = 6.229!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 0.0!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 0.5!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.TextBox1, Me.Label1})
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 8.249667!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 1.75!
        Me.Line1.X1 = 8.249667!
        Me.Line1.X2 = 9.999667!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "AdjustmentTotal"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 9.083!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right; ddo-char-set:" &
    " 1"
        Me.TextBox1.SummaryGroup = "FamilyIDHeader"
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Tag = "Source=GFT"
        Me.TextBox1.Text = "AdjustmentTotal"
        Me.TextBox1.Top = 0.04166667!
        Me.TextBox1.Width = 0.9166667!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 8.249667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: White; color: #004080; font-size: 9pt; font-weight: normal; te" &
    "xt-align: right; ddo-char-set: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Family Total:"
        Me.Label1.Top = 0.04166667!
        Me.Label1.Width = 0.7916667!
        '
        'FamilyNameHeader
        '
        Me.FamilyNameHeader.DataField = "FamilyName"
        Me.FamilyNameHeader.Height = 0.0!
        Me.FamilyNameHeader.Name = "FamilyNameHeader"
        '
        'FamilyNameFooter
        '
        Me.FamilyNameFooter.Height = 0.0!
        Me.FamilyNameFooter.Name = "FamilyNameFooter"
        '
        'Label21
        '
        Me.Label21.Height = 0.1506584!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.349!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: no" &
    "rmal; text-align: center"
        Me.Label21.Text = "CARE"
        Me.Label21.Top = 0.029!
        Me.Label21.Width = 1.3021!
        '
        'FamilyFeeAdjustmentReport_Summary
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\JSmith\Documents\CAREREPO" &
    "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyFeeAdjustmentSummary]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.FamilyNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: " &
            "10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CareTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealCareTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdjustmentTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtPaymentStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CareTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Total As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RealCareTime As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RealProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents RealTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents AdjustmentTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line50 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtParentName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
