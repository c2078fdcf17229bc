<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class YTDAccrualReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(YTDAccrualReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtWorkerName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStartDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStopDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildTermDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProjectedVoucher = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLastVoucherDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLastVoucherAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtReportHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line46 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line47 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line65 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line93 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line94 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProgramFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProjectedVoucherTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SpecialistHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SpecialistFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label0,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtWorkerName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFamilyID,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtChildName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtStartDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtChildID,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtStopDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtChildTermDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProjectedVoucher,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtLastVoucherDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtLastVoucherAmount,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label91,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label89,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label87,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label85,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label83,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label81,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label53,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label51,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label50,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label49,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtReportHeader,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProgramFooter,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtProjectedVoucherTotal,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label0, Me.Label1, Me.ReportInfo1})
        Me.PageHeader.Height = 0.40625!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label0
        '
        Me.Label0.Height = 0.1666667!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.04166667!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "CHILD DEVELOPMENT PROGRAM"
        Me.Label0.Top = 0.04166667!
        Me.Label0.Width = 10.41667!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.04166667!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "ACCRUAL REPORT"
        Me.Label1.Top = 0.2083333!
        Me.Label1.Width = 10.41667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = true
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.1667!
        Me.ReportInfo1.Left = 8.4583!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weight" & _ 
            ": normal; text-align: right"
        Me.ReportInfo1.Top = 0.0417!
        Me.ReportInfo1.Width = 2!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = false
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtWorkerName, Me.txtFamilyID, Me.txtChildName, Me.txtStartDate, Me.txtChildID, Me.txtStopDate, Me.txtChildTermDate, Me.txtProjectedVoucher, Me.txtLastVoucherDate, Me.txtLastVoucherAmount})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = true
        Me.Detail.Name = "Detail"
        '
        'txtWorkerName
        '
        Me.txtWorkerName.DataField = "SpecialistName"
        Me.txtWorkerName.Height = 0.1666667!
        Me.txtWorkerName.Left = 0.04166667!
        Me.txtWorkerName.Name = "txtWorkerName"
        Me.txtWorkerName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtWorkerName.Tag = ""
        Me.txtWorkerName.Text = "SpecialistName"
        Me.txtWorkerName.Top = 0.04166667!
        Me.txtWorkerName.Width = 2.125!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 2.208333!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.04166667!
        Me.txtFamilyID.Width = 0.5833333!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 3.458333!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.04166667!
        Me.txtChildName.Width = 2.208333!
        '
        'txtStartDate
        '
        Me.txtStartDate.DataField = "StartDate"
        Me.txtStartDate.Height = 0.1666667!
        Me.txtStartDate.Left = 5.708333!
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.OutputFormat = resources.GetString("txtStartDate.OutputFormat")
        Me.txtStartDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtStartDate.Tag = ""
        Me.txtStartDate.Text = "StartDate"
        Me.txtStartDate.Top = 0.04166667!
        Me.txtStartDate.Width = 0.7083333!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 2.833333!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.04166667!
        Me.txtChildID.Width = 0.5833333!
        '
        'txtStopDate
        '
        Me.txtStopDate.DataField = "StopDate"
        Me.txtStopDate.Height = 0.1666667!
        Me.txtStopDate.Left = 6.458333!
        Me.txtStopDate.Name = "txtStopDate"
        Me.txtStopDate.OutputFormat = resources.GetString("txtStopDate.OutputFormat")
        Me.txtStopDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtStopDate.Tag = ""
        Me.txtStopDate.Text = "StopDate"
        Me.txtStopDate.Top = 0.04166667!
        Me.txtStopDate.Width = 0.7083335!
        '
        'txtChildTermDate
        '
        Me.txtChildTermDate.DataField = "TermDate"
        Me.txtChildTermDate.Height = 0.1666667!
        Me.txtChildTermDate.Left = 7.208333!
        Me.txtChildTermDate.Name = "txtChildTermDate"
        Me.txtChildTermDate.OutputFormat = resources.GetString("txtChildTermDate.OutputFormat")
        Me.txtChildTermDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtChildTermDate.Tag = ""
        Me.txtChildTermDate.Text = "TermDate"
        Me.txtChildTermDate.Top = 0.04166667!
        Me.txtChildTermDate.Width = 0.7083333!
        '
        'txtProjectedVoucher
        '
        Me.txtProjectedVoucher.DataField = "Projected"
        Me.txtProjectedVoucher.Height = 0.1666667!
        Me.txtProjectedVoucher.Left = 7.958333!
        Me.txtProjectedVoucher.Name = "txtProjectedVoucher"
        Me.txtProjectedVoucher.OutputFormat = resources.GetString("txtProjectedVoucher.OutputFormat")
        Me.txtProjectedVoucher.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _ 
            "-align: right"
        Me.txtProjectedVoucher.Tag = ""
        Me.txtProjectedVoucher.Text = "Projected"
        Me.txtProjectedVoucher.Top = 0.04166667!
        Me.txtProjectedVoucher.Width = 0.875!
        '
        'txtLastVoucherDate
        '
        Me.txtLastVoucherDate.DataField = "LedgerDate"
        Me.txtLastVoucherDate.Height = 0.1666667!
        Me.txtLastVoucherDate.Left = 8.958333!
        Me.txtLastVoucherDate.Name = "txtLastVoucherDate"
        Me.txtLastVoucherDate.OutputFormat = resources.GetString("txtLastVoucherDate.OutputFormat")
        Me.txtLastVoucherDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _ 
            "-align: left"
        Me.txtLastVoucherDate.Tag = ""
        Me.txtLastVoucherDate.Text = "LedgerDate"
        Me.txtLastVoucherDate.Top = 0.04166667!
        Me.txtLastVoucherDate.Width = 0.7083333!
        '
        'txtLastVoucherAmount
        '
        Me.txtLastVoucherAmount.DataField = "Actual"
        Me.txtLastVoucherAmount.Height = 0.1666667!
        Me.txtLastVoucherAmount.Left = 9.625!
        Me.txtLastVoucherAmount.Name = "txtLastVoucherAmount"
        Me.txtLastVoucherAmount.OutputFormat = resources.GetString("txtLastVoucherAmount.OutputFormat")
        Me.txtLastVoucherAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _ 
            "-align: right"
        Me.txtLastVoucherAmount.Tag = ""
        Me.txtLastVoucherAmount.Text = "Actual"
        Me.txtLastVoucherAmount.Top = 0.04166667!
        Me.txtLastVoucherAmount.Width = 0.8333333!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.BackColor = System.Drawing.Color.White
        Me.ProgramIDHeader.CanGrow = false
        Me.ProgramIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label91, Me.Label89, Me.Label87, Me.Label85, Me.Label83, Me.Label81, Me.Label53, Me.Label51, Me.Label50, Me.Label49, Me.txtReportHeader, Me.Line46, Me.Line47, Me.Line65, Me.ReportInfo2})
        Me.ProgramIDHeader.DataField = "ProgramID"
        Me.ProgramIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.ProgramIDHeader.Height = 0.9166667!
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'Label91
        '
        Me.Label91.Height = 0.4583333!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 9.833333!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label91.Tag = ""
        Me.Label91.Text = "LAST" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VOUCHER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AMT"
        Me.Label91.Top = 0.4583333!
        Me.Label91.Width = 0.625!
        '
        'Label89
        '
        Me.Label89.Height = 0.4583333!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 8.958333!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label89.Tag = ""
        Me.Label89.Text = "LAST" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VOUCHER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DATE"
        Me.Label89.Top = 0.4583333!
        Me.Label89.Width = 0.625!
        '
        'Label87
        '
        Me.Label87.Height = 0.4583333!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 8.125!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label87.Tag = ""
        Me.Label87.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PROJECTED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "VOUCHER"
        Me.Label87.Top = 0.4583333!
        Me.Label87.Width = 0.7083333!
        '
        'Label85
        '
        Me.Label85.Height = 0.4583333!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 7.208333!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label85.Tag = ""
        Me.Label85.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TERM"
        Me.Label85.Top = 0.4583333!
        Me.Label85.Width = 0.375!
        '
        'Label83
        '
        Me.Label83.Height = 0.4583333!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 6.458333!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label83.Tag = ""
        Me.Label83.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "STOP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DATE"
        Me.Label83.Top = 0.4583333!
        Me.Label83.Width = 0.375!
        '
        'Label81
        '
        Me.Label81.Height = 0.4583333!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 2.833333!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label81.Tag = ""
        Me.Label81.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHILD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label81.Top = 0.4583333!
        Me.Label81.Width = 0.4166667!
        '
        'Label53
        '
        Me.Label53.Height = 0.4583333!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 5.708333!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label53.Tag = ""
        Me.Label53.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "START" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DATE"
        Me.Label53.Top = 0.4583333!
        Me.Label53.Width = 0.4583333!
        '
        'Label51
        '
        Me.Label51.Height = 0.4583333!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 3.458333!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label51.Tag = ""
        Me.Label51.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHILD NAME"
        Me.Label51.Top = 0.4583333!
        Me.Label51.Width = 1.75!
        '
        'Label50
        '
        Me.Label50.Height = 0.4583333!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 2.208333!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label50.Tag = ""
        Me.Label50.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FAMILY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label50.Top = 0.4583333!
        Me.Label50.Width = 0.5!
        '
        'Label49
        '
        Me.Label49.Height = 0.4583333!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 0.04166667!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label49.Tag = ""
        Me.Label49.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WORKER NAME"
        Me.Label49.Top = 0.4583333!
        Me.Label49.Width = 1.625!
        '
        'txtReportHeader
        '
        Me.txtReportHeader.DataField = "ProgramMonthHeader"
        Me.txtReportHeader.Height = 0.2083333!
        Me.txtReportHeader.Left = 0.04166667!
        Me.txtReportHeader.Name = "txtReportHeader"
        Me.txtReportHeader.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.txtReportHeader.Tag = ""
        Me.txtReportHeader.Text = "=[ProgramName] & " & Global.Microsoft.VisualBasic.ChrW(34) & " YTD ACCRUALS THROUGH " & Global.Microsoft.VisualBasic.ChrW(34) & " & [MonthOf]"
        Me.txtReportHeader.Top = 0!
        Me.txtReportHeader.Width = 10.41667!
        '
        'Line46
        '
        Me.Line46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line46.Height = 0!
        Me.Line46.Left = 0.04166667!
        Me.Line46.LineWeight = 0!
        Me.Line46.Name = "Line46"
        Me.Line46.Tag = ""
        Me.Line46.Top = 0.4166667!
        Me.Line46.Width = 10.41666!
        Me.Line46.X1 = 0.04166667!
        Me.Line46.X2 = 10.45833!
        Me.Line46.Y1 = 0.4166667!
        Me.Line46.Y2 = 0.4166667!
        '
        'Line47
        '
        Me.Line47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Height = 0!
        Me.Line47.Left = 0.04166667!
        Me.Line47.LineWeight = 0!
        Me.Line47.Name = "Line47"
        Me.Line47.Tag = ""
        Me.Line47.Top = 0.4583333!
        Me.Line47.Width = 10.41666!
        Me.Line47.X1 = 0.04166667!
        Me.Line47.X2 = 10.45833!
        Me.Line47.Y1 = 0.4583333!
        Me.Line47.Y2 = 0.4583333!
        '
        'Line65
        '
        Me.Line65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dash
        Me.Line65.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Dash
        Me.Line65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Dash
        Me.Line65.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Dash
        Me.Line65.Height = 0!
        Me.Line65.Left = 0.04166667!
        Me.Line65.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.Line65.LineWeight = 0!
        Me.Line65.Name = "Line65"
        Me.Line65.Tag = ""
        Me.Line65.Top = 0.9166667!
        Me.Line65.Width = 10.41666!
        Me.Line65.X1 = 0.04166667!
        Me.Line65.X2 = 10.45833!
        Me.Line65.Y1 = 0.9166667!
        Me.Line65.Y2 = 0.9166667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = true
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 8.1667!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: normal; font-weight" & _ 
            ": normal; text-align: right"
        Me.ReportInfo2.Top = 0.2083!
        Me.ReportInfo2.Width = 2.2917!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.BackColor = System.Drawing.Color.White
        Me.ProgramIDFooter.CanGrow = false
        Me.ProgramIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line93, Me.Line94, Me.txtProgramFooter, Me.txtProjectedVoucherTotal})
        Me.ProgramIDFooter.Height = 0.3333333!
        Me.ProgramIDFooter.KeepTogether = true
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        Me.ProgramIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Line93
        '
        Me.Line93.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line93.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line93.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line93.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line93.Height = 0!
        Me.Line93.Left = 0.04166667!
        Me.Line93.LineWeight = 0!
        Me.Line93.Name = "Line93"
        Me.Line93.Tag = ""
        Me.Line93.Top = 0.04166667!
        Me.Line93.Width = 10.41666!
        Me.Line93.X1 = 0.04166667!
        Me.Line93.X2 = 10.45833!
        Me.Line93.Y1 = 0.04166667!
        Me.Line93.Y2 = 0.04166667!
        '
        'Line94
        '
        Me.Line94.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line94.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line94.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line94.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line94.Height = 0!
        Me.Line94.Left = 0.04166667!
        Me.Line94.LineWeight = 0!
        Me.Line94.Name = "Line94"
        Me.Line94.Tag = ""
        Me.Line94.Top = 0.08333334!
        Me.Line94.Width = 10.41666!
        Me.Line94.X1 = 0.04166667!
        Me.Line94.X2 = 10.45833!
        Me.Line94.Y1 = 0.08333334!
        Me.Line94.Y2 = 0.08333334!
        '
        'txtProgramFooter
        '
        Me.txtProgramFooter.DataField = "ProgramMonthFooter"
        Me.txtProgramFooter.Height = 0.1666667!
        Me.txtProgramFooter.Left = 0.04166667!
        Me.txtProgramFooter.Name = "txtProgramFooter"
        Me.txtProgramFooter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _ 
            "lign: left"
        Me.txtProgramFooter.Tag = ""
        Me.txtProgramFooter.Text = "=" & Global.Microsoft.VisualBasic.ChrW(34) & "TOTAL FOR " & Global.Microsoft.VisualBasic.ChrW(34) & " & ([ProgramName])"
        Me.txtProgramFooter.Top = 0.125!
        Me.txtProgramFooter.Width = 6.666667!
        '
        'txtProjectedVoucherTotal
        '
        Me.txtProjectedVoucherTotal.DataField = "Projected"
        Me.txtProjectedVoucherTotal.Height = 0.1666667!
        Me.txtProjectedVoucherTotal.Left = 7.958333!
        Me.txtProjectedVoucherTotal.Name = "txtProjectedVoucherTotal"
        Me.txtProjectedVoucherTotal.OutputFormat = resources.GetString("txtProjectedVoucherTotal.OutputFormat")
        Me.txtProjectedVoucherTotal.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" & _ 
            "lign: right"
        Me.txtProjectedVoucherTotal.SummaryGroup = "ProgramIDHeader"
        Me.txtProjectedVoucherTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProjectedVoucherTotal.Tag = ""
        Me.txtProjectedVoucherTotal.Text = "=Sum([Projected])"
        Me.txtProjectedVoucherTotal.Top = 0.125!
        Me.txtProjectedVoucherTotal.Width = 0.875!
        '
        'SpecialistHeader
        '
        Me.SpecialistHeader.DataField = "Specialist"
        Me.SpecialistHeader.Height = 0!
        Me.SpecialistHeader.Name = "SpecialistHeader"
        '
        'SpecialistFooter
        '
        Me.SpecialistFooter.Height = 0!
        Me.SpecialistFooter.Name = "SpecialistFooter"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.DataField = "Child"
        Me.ChildNameHeader.Height = 0!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.Height = 0!
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'YTDAccrualReport
        '
        Me.MasterReport = false
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.SpecialistHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.SpecialistFooter)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz"& _ 
                    "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportInfo1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtWorkerName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtFamilyID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChildName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtStartDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChildID,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtStopDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtChildTermDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtProjectedVoucher,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtLastVoucherDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtLastVoucherAmount,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label91,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label89,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label87,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label85,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label83,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label81,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label53,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label51,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label50,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label49,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtReportHeader,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtProgramFooter,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtProjectedVoucherTotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub
    Friend WithEvents txtWorkerName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStartDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtStopDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildTermDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProjectedVoucher As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtLastVoucherDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtLastVoucherAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProgramIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtReportHeader As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line46 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line47 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line65 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ProgramIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Line93 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line94 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtProgramFooter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProjectedVoucherTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents SpecialistHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialistFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ChildNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ChildNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
