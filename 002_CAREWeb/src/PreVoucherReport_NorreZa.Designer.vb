<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class PreVoucherReport_NorreZa
    Inherits GrapeCity.ActiveReports.SectionReport

    'Required by the ActiveReports Designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Public Sub New()
        InitializeComponent()
    End Sub

    'Clean up resources.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreVoucherReport_NorreZa))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label207 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line200 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text173 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text190 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text141 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text142 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line201 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text203 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text205 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderCountDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line202 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtBatchTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line137 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtProviderCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderCountDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label207, Me.Label28, Me.Label192, Me.Label193, Me.Label194, Me.Label195, Me.Label196, Me.Label197, Me.Label198, Me.Label199, Me.Line200})
        Me.PageHeader.Height = 1.041667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label207
        '
        Me.Label207.Height = 0.375!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 4.875!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label207.Tag = ""
        Me.Label207.Text = "Pay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Family"
        Me.Label207.Top = 0.625!
        Me.Label207.Width = 0.4583333!
        '
        'Label28
        '
        Me.Label28.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Height = 0.3229167!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.04652778!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "8pt; font-weight: bold; text-align: center"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Pre-Voucher Report"
        Me.Label28.Top = 0.0!
        Me.Label28.Width = 7.916667!
        '
        'Label192
        '
        Me.Label192.Height = 0.2083333!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0.04166667!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label192.Tag = ""
        Me.Label192.Text = "Child"
        Me.Label192.Top = 0.7916667!
        Me.Label192.Width = 0.7916667!
        '
        'Label193
        '
        Me.Label193.Height = 0.375!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 1.791667!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label193.Tag = ""
        Me.Label193.Text = "Child" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label193.Top = 0.625!
        Me.Label193.Width = 0.4166667!
        '
        'Label194
        '
        Me.Label194.Height = 0.2083333!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 2.333333!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label194.Tag = ""
        Me.Label194.Text = "Provider"
        Me.Label194.Top = 0.7916667!
        Me.Label194.Width = 0.55!
        '
        'Label195
        '
        Me.Label195.Height = 0.5416667!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 4.375!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label195.Tag = ""
        Me.Label195.Text = "Prov/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fam." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label195.Top = 0.4583333!
        Me.Label195.Width = 0.5!
        '
        'Label196
        '
        Me.Label196.Height = 0.375!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 5.333333!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label196.Tag = ""
        Me.Label196.Text = "Schedule" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label196.Top = 0.625!
        Me.Label196.Width = 0.7083333!
        '
        'Label197
        '
        Me.Label197.Height = 0.375!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 6.041667!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label197.Tag = ""
        Me.Label197.Text = "Attend." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Month"
        Me.Label197.Top = 0.625!
        Me.Label197.Width = 0.6666667!
        '
        'Label198
        '
        Me.Label198.Height = 0.375!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 6.708333!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label198.Tag = ""
        Me.Label198.Text = "Progr." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ID"
        Me.Label198.Top = 0.625!
        Me.Label198.Width = 0.5416667!
        '
        'Label199
        '
        Me.Label199.Height = 0.375!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 7.25!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "color: Black; font-weight: normal; text-align: center"
        Me.Label199.Tag = ""
        Me.Label199.Text = "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Payment"
        Me.Label199.Top = 0.625!
        Me.Label199.Width = 0.71875!
        '
        'Line200
        '
        Me.Line200.Height = 0.0!
        Me.Line200.Left = 0.04166667!
        Me.Line200.LineWeight = 2.0!
        Me.Line200.Name = "Line200"
        Me.Line200.Tag = ""
        Me.Line200.Top = 1.0!
        Me.Line200.Width = 7.916667!
        Me.Line200.X1 = 0.04166667!
        Me.Line200.X2 = 7.958333!
        Me.Line200.Y1 = 1.0!
        Me.Line200.Y2 = 1.0!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ProgramID, Me.Text173, Me.Text190, Me.txtProviderName, Me.Text141, Me.Text142, Me.Line201, Me.Text203, Me.Text205, Me.ProviderCountDetail, Me.CheckBox1})
        Me.Detail1.Height = 0.3333333!
        Me.Detail1.Name = "Detail1"
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramID"
        Me.ProgramID.Height = 0.2083333!
        Me.ProgramID.Left = 6.666667!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal;" &
    " text-align: center"
        Me.ProgramID.Tag = "Source=ProgramID"
        Me.ProgramID.Text = "ProgramID"
        Me.ProgramID.Top = 0.0625!
        Me.ProgramID.Width = 0.5!
        '
        'Text173
        '
        Me.Text173.DataField = "ScheduleID"
        Me.Text173.Height = 0.2083333!
        Me.Text173.Left = 5.458333!
        Me.Text173.Name = "Text173"
        Me.Text173.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal;" &
    " text-align: left"
        Me.Text173.Tag = "Source=ProgramID"
        Me.Text173.Text = "ScheduleID"
        Me.Text173.Top = 0.0625!
        Me.Text173.Width = 0.5833333!
        '
        'Text190
        '
        Me.Text190.DataField = "PayeeID"
        Me.Text190.Height = 0.2083333!
        Me.Text190.Left = 4.375!
        Me.Text190.Name = "Text190"
        Me.Text190.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal;" &
    " text-align: right"
        Me.Text190.Tag = "Source=ProgramID"
        Me.Text190.Text = "PayeeID"
        Me.Text190.Top = 0.0625!
        Me.Text190.Width = 0.5!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.2083333!
        Me.txtProviderName.Left = 2.333333!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal;" &
    " text-align: left"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.0625!
        Me.txtProviderName.Width = 2.041667!
        '
        'Text141
        '
        Me.Text141.DataField = "ChildID"
        Me.Text141.Height = 0.2083333!
        Me.Text141.Left = 1.791667!
        Me.Text141.Name = "Text141"
        Me.Text141.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal;" &
    " text-align: left"
        Me.Text141.Tag = "Source-ChildID"
        Me.Text141.Text = "ChildID"
        Me.Text141.Top = 0.0625!
        Me.Text141.Width = 0.5416667!
        '
        'Text142
        '
        Me.Text142.DataField = "ChildName"
        Me.Text142.Height = 0.2083333!
        Me.Text142.Left = 0.04166667!
        Me.Text142.Name = "Text142"
        Me.Text142.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal;" &
    " text-align: left"
        Me.Text142.Tag = "Source=ChildName"
        Me.Text142.Text = "ChildName"
        Me.Text142.Top = 0.0625!
        Me.Text142.Width = 1.75!
        '
        'Line201
        '
        Me.Line201.Height = 0.0!
        Me.Line201.Left = 0.04166667!
        Me.Line201.LineWeight = 0.0!
        Me.Line201.Name = "Line201"
        Me.Line201.Tag = ""
        Me.Line201.Top = 0.3333333!
        Me.Line201.Width = 7.916667!
        Me.Line201.X1 = 0.04166667!
        Me.Line201.X2 = 7.958333!
        Me.Line201.Y1 = 0.3333333!
        Me.Line201.Y2 = 0.3333333!
        '
        'Text203
        '
        Me.Text203.DataField = "AttendanceMonth"
        Me.Text203.Height = 0.2083333!
        Me.Text203.Left = 6.041667!
        Me.Text203.Name = "Text203"
        Me.Text203.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal;" &
    " text-align: center"
        Me.Text203.Tag = "Source=ProgramID"
        Me.Text203.Text = "AttendanceMonth"
        Me.Text203.Top = 0.0625!
        Me.Text203.Width = 0.625!
        '
        'Text205
        '
        Me.Text205.DataField = "Total"
        Me.Text205.Height = 0.2083333!
        Me.Text205.Left = 7.166667!
        Me.Text205.Name = "Text205"
        Me.Text205.OutputFormat = resources.GetString("Text205.OutputFormat")
        Me.Text205.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: normal;" &
    " text-align: right"
        Me.Text205.Tag = "Source=ProgramID"
        Me.Text205.Text = "Total"
        Me.Text205.Top = 0.0625!
        Me.Text205.Width = 0.7916667!
        '
        'ProviderCountDetail
        '
        Me.ProviderCountDetail.DataField = "ProviderCount"
        Me.ProviderCountDetail.Height = 0.2!
        Me.ProviderCountDetail.Left = 0.0!
        Me.ProviderCountDetail.Name = "ProviderCountDetail"
        Me.ProviderCountDetail.Text = Nothing
        Me.ProviderCountDetail.Top = 0.0!
        Me.ProviderCountDetail.Visible = False
        Me.ProviderCountDetail.Width = 0.4790001!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "PayFamily"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 5.0417!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.Top = 0.1042!
        Me.CheckBox1.Width = 0.1806!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line202, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Height = 0.3333333!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line202
        '
        Me.Line202.Height = 0.0!
        Me.Line202.Left = 0.04166667!
        Me.Line202.LineWeight = 0.0!
        Me.Line202.Name = "Line202"
        Me.Line202.Tag = ""
        Me.Line202.Top = 0.125!
        Me.Line202.Width = 7.916667!
        Me.Line202.X1 = 0.04166667!
        Me.Line202.X2 = 7.958333!
        Me.Line202.Y1 = 0.125!
        Me.Line202.Y2 = 0.125!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.133!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.844!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.133!
        Me.ReportInfo2.Width = 3.125!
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
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtBatchTotal, Me.Label82, Me.Line137, Me.txtProviderCount, Me.Label210})
        Me.ReportFooter.Height = 0.3333333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'txtBatchTotal
        '
        Me.txtBatchTotal.DataField = "Total"
        Me.txtBatchTotal.Height = 0.2083333!
        Me.txtBatchTotal.Left = 6.5!
        Me.txtBatchTotal.Name = "txtBatchTotal"
        Me.txtBatchTotal.OutputFormat = resources.GetString("txtBatchTotal.OutputFormat")
        Me.txtBatchTotal.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: right"
        Me.txtBatchTotal.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtBatchTotal.Tag = "Source=PaymentTotal"
        Me.txtBatchTotal.Text = "=Sum([Total])"
        Me.txtBatchTotal.Top = 0.125!
        Me.txtBatchTotal.Width = 1.5!
        '
        'Label82
        '
        Me.Label82.Height = 0.2083333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 5.0!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight: " &
    "bold; text-align: right"
        Me.Label82.Tag = ""
        Me.Label82.Text = " Final Total:"
        Me.Label82.Top = 0.125!
        Me.Label82.Width = 1.5!
        '
        'Line137
        '
        Me.Line137.Height = 0.0!
        Me.Line137.Left = 3.333333!
        Me.Line137.LineWeight = 3.0!
        Me.Line137.Name = "Line137"
        Me.Line137.Tag = ""
        Me.Line137.Top = 0.08333334!
        Me.Line137.Width = 4.666667!
        Me.Line137.X1 = 3.333333!
        Me.Line137.X2 = 8.0!
        Me.Line137.Y1 = 0.08333334!
        Me.Line137.Y2 = 0.08333334!
        '
        'txtProviderCount
        '
        Me.txtProviderCount.DataField = "ProviderCount"
        Me.txtProviderCount.Height = 0.2083333!
        Me.txtProviderCount.Left = 4.364583!
        Me.txtProviderCount.Name = "txtProviderCount"
        Me.txtProviderCount.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: normal;" &
    " text-align: right"
        Me.txtProviderCount.Tag = ""
        Me.txtProviderCount.Text = "ProviderCount"
        Me.txtProviderCount.Top = 0.125!
        Me.txtProviderCount.Width = 0.5520833!
        '
        'Label210
        '
        Me.Label210.Height = 0.2083333!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 3.333333!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
    " bold; text-align: right"
        Me.Label210.Tag = ""
        Me.Label210.Text = "Provider Count:"
        Me.Label210.Top = 0.125!
        Me.Label210.Width = 1.03125!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.622!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.134!
        Me.Label119.Width = 0.7565833!
        '
        'PreVoucherReport_NorreZa
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPOR" &
    "TS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptPreVoucher4CsVelvora]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderCountDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text173 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text190 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text141 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text142 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line201 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text203 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text205 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents txtBatchTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line137 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtProviderCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label192 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label193 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label194 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label195 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label196 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label197 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label198 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label199 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line200 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label207 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ProviderCountDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line202 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
