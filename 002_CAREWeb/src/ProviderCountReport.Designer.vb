Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderCountReport
    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProviderCountReport))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line80 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.City = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Phone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.EnrollmentCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LicCapInf = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LicCapPS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LicCapSA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LicCapFCC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.pCount1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line159 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line160 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtReportTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupByHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label217 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label218 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupByLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupBy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line234 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupByFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Text231 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderTypeTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.City, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnrollmentCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicCapInf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicCapPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicCapSA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LicCapFCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pCount1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupByLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderTypeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line80})
        Me.PageHeader1.Height = 0.0!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Line80
        '
        Me.Line80.Height = 0.0!
        Me.Line80.Left = 0.0!
        Me.Line80.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line80.LineWeight = 2.0!
        Me.Line80.Name = "Line80"
        Me.Line80.Tag = ""
        Me.Line80.Top = 0.4583333!
        Me.Line80.Width = 10.46875!
        Me.Line80.X1 = 0.0!
        Me.Line80.X2 = 10.46875!
        Me.Line80.Y1 = 0.4583333!
        Me.Line80.Y2 = 0.4583333!
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.City, Me.txtZipCode, Me.Phone, Me.ProviderType, Me.EnrollmentCount, Me.LicCapInf, Me.LicCapPS, Me.LicCapSA, Me.LicCapFCC, Me.pCount1})
        Me.Detail1.Height = 0.3541667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0.0!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.0!
        Me.txtProviderName.Width = 2.708333!
        '
        'City
        '
        Me.City.DataField = "City"
        Me.City.Height = 0.1666667!
        Me.City.Left = 2.708333!
        Me.City.Name = "City"
        Me.City.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.City.Tag = ""
        Me.City.Text = "City"
        Me.City.Top = 0.0!
        Me.City.Width = 1.353472!
        '
        'txtZipCode
        '
        Me.txtZipCode.DataField = "ProviderZipCode"
        Me.txtZipCode.Height = 0.1666667!
        Me.txtZipCode.Left = 4.0625!
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.txtZipCode.Tag = ""
        Me.txtZipCode.Text = "=FormatField([ZipCode],""ZipCode"")"
        Me.txtZipCode.Top = 0.0!
        Me.txtZipCode.Width = 0.7284722!
        '
        'Phone
        '
        Me.Phone.DataField = "Phone"
        Me.Phone.Height = 0.1666667!
        Me.Phone.Left = 4.791667!
        Me.Phone.Name = "Phone"
        Me.Phone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Phone.Tag = ""
        Me.Phone.Text = "Phone"
        Me.Phone.Top = 0.0!
        Me.Phone.Width = 1.0!
        '
        'ProviderType
        '
        Me.ProviderType.DataField = "ProviderType"
        Me.ProviderType.Height = 0.1666667!
        Me.ProviderType.Left = 5.791667!
        Me.ProviderType.Name = "ProviderType"
        Me.ProviderType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.ProviderType.Tag = ""
        Me.ProviderType.Text = "ProviderType"
        Me.ProviderType.Top = 0.0!
        Me.ProviderType.Width = 1.21875!
        '
        'EnrollmentCount
        '
        Me.EnrollmentCount.DataField = "EnrollmentCount"
        Me.EnrollmentCount.Height = 0.1666667!
        Me.EnrollmentCount.Left = 7.010417!
        Me.EnrollmentCount.Name = "EnrollmentCount"
        Me.EnrollmentCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.EnrollmentCount.Tag = ""
        Me.EnrollmentCount.Text = "EnrollmentCount"
        Me.EnrollmentCount.Top = 0.0!
        Me.EnrollmentCount.Width = 0.9375!
        '
        'LicCapInf
        '
        Me.LicCapInf.DataField = "LicCapInf"
        Me.LicCapInf.Height = 0.1666667!
        Me.LicCapInf.Left = 8.0!
        Me.LicCapInf.Name = "LicCapInf"
        Me.LicCapInf.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.LicCapInf.Tag = ""
        Me.LicCapInf.Text = "LicCapInf"
        Me.LicCapInf.Top = 0.0!
        Me.LicCapInf.Width = 0.520139!
        '
        'LicCapPS
        '
        Me.LicCapPS.DataField = "LicCapPS"
        Me.LicCapPS.Height = 0.1666667!
        Me.LicCapPS.Left = 8.520833!
        Me.LicCapPS.Name = "LicCapPS"
        Me.LicCapPS.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.LicCapPS.Tag = ""
        Me.LicCapPS.Text = "LicCapPS"
        Me.LicCapPS.Top = 0.0!
        Me.LicCapPS.Width = 0.6875!
        '
        'LicCapSA
        '
        Me.LicCapSA.DataField = "LicCapSA"
        Me.LicCapSA.Height = 0.1666667!
        Me.LicCapSA.Left = 9.208333!
        Me.LicCapSA.Name = "LicCapSA"
        Me.LicCapSA.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.LicCapSA.Tag = ""
        Me.LicCapSA.Text = "LicCapSA"
        Me.LicCapSA.Top = 0.0!
        Me.LicCapSA.Width = 0.6756945!
        '
        'LicCapFCC
        '
        Me.LicCapFCC.DataField = "LicCapFCC"
        Me.LicCapFCC.Height = 0.1666667!
        Me.LicCapFCC.Left = 9.875!
        Me.LicCapFCC.Name = "LicCapFCC"
        Me.LicCapFCC.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.LicCapFCC.Tag = ""
        Me.LicCapFCC.Text = "LicCapFCC"
        Me.LicCapFCC.Top = 0.0!
        Me.LicCapFCC.Width = 0.5625!
        '
        'pCount1
        '
        Me.pCount1.Height = 0.1770833!
        Me.pCount1.Left = 0.0!
        Me.pCount1.Name = "pCount1"
        Me.pCount1.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.pCount1.SummaryGroup = "GroupHeader1"
        Me.pCount1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.pCount1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.pCount1.Text = "=1"
        Me.pCount1.Top = 0.167!
        Me.pCount1.Visible = False
        Me.pCount1.Width = 0.3541667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.ReportInfo1, Me.ReportInfo2})
        Me.PageFooter1.Name = "PageFooter1"
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "GroupByLabel"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-style: italic; font-weight: normal; text-align: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "CARE"
        Me.TextBox1.Top = 0.04166666!
        Me.TextBox1.Width = 10.437!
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
        Me.ReportInfo1.Top = 0.05!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 7.312!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.05!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.CanGrow = False
        Me.ReportHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Line2, Me.TextBox3})
        Me.ReportHeader1.Height = 0.5!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.375!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Provider Count Report"
        Me.Label1.Top = 0.04166668!
        Me.Label1.Width = 3.333333!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.4166667!
        Me.Line1.Width = 10.46875!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.46875!
        Me.Line1.Y1 = 0.4166667!
        Me.Line1.Y2 = 0.4166667!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.4583333!
        Me.Line2.Width = 10.46875!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.46875!
        Me.Line2.Y1 = 0.4583333!
        Me.Line2.Y2 = 0.4583333!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "DateRange"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 3.333333!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "=""For "" & nz([Forms]!frptProviderCount!txtEffectiveStartDate,""[No Date Entered]"")" &
    " & "" - "" & nz([Forms]![frptProviderCount]!txtEffectiveStopDate,""[No Date Entered]""" &
    ")"
        Me.TextBox3.Top = 0.1666667!
        Me.TextBox3.Width = 7.125!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.CanGrow = False
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label158, Me.Line159, Me.Line160, Me.txtReportTotal})
        Me.ReportFooter1.Height = 0.4583333!
        Me.ReportFooter1.KeepTogether = True
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'Label158
        '
        Me.Label158.Height = 0.2083333!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 7.458333!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label158.Tag = ""
        Me.Label158.Text = "Report Total:"
        Me.Label158.Top = 0.25!
        Me.Label158.Width = 1.583333!
        '
        'Line159
        '
        Me.Line159.Height = 0.0!
        Me.Line159.Left = 4.010417!
        Me.Line159.LineWeight = 2.0!
        Me.Line159.Name = "Line159"
        Me.Line159.Tag = ""
        Me.Line159.Top = 0.2083333!
        Me.Line159.Width = 6.447913!
        Me.Line159.X1 = 4.010417!
        Me.Line159.X2 = 10.45833!
        Me.Line159.Y1 = 0.2083333!
        Me.Line159.Y2 = 0.2083333!
        '
        'Line160
        '
        Me.Line160.Height = 0.0!
        Me.Line160.Left = 4.010417!
        Me.Line160.LineWeight = 2.0!
        Me.Line160.Name = "Line160"
        Me.Line160.Tag = ""
        Me.Line160.Top = 0.1666667!
        Me.Line160.Width = 6.447913!
        Me.Line160.X1 = 4.010417!
        Me.Line160.X2 = 10.45833!
        Me.Line160.Y1 = 0.1666667!
        Me.Line160.Y2 = 0.1666667!
        '
        'txtReportTotal
        '
        Me.txtReportTotal.Height = 0.2083333!
        Me.txtReportTotal.Left = 9.125!
        Me.txtReportTotal.Name = "txtReportTotal"
        Me.txtReportTotal.Style = "background-color: White; color: Black; font-weight: bold; text-align: right"
        Me.txtReportTotal.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtReportTotal.Tag = ""
        Me.txtReportTotal.Text = "=[pcount2]"
        Me.txtReportTotal.Top = 0.25!
        Me.txtReportTotal.Width = 1.333333!
        '
        'GroupByHeader
        '
        Me.GroupByHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label214, Me.Label215, Me.Label216, Me.Label217, Me.Label218, Me.Label219, Me.Label220, Me.Label221, Me.Label222, Me.Label223, Me.GroupByLabel, Me.GroupBy, Me.Line234})
        Me.GroupByHeader.DataField = "GroupBy"
        Me.GroupByHeader.Height = 0.4888889!
        Me.GroupByHeader.KeepTogether = True
        Me.GroupByHeader.Name = "GroupByHeader"
        Me.GroupByHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label214
        '
        Me.Label214.Height = 0.1659722!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 0.0!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label214.Tag = ""
        Me.Label214.Text = "Provider Name"
        Me.Label214.Top = 0.2916667!
        Me.Label214.Width = 2.707639!
        '
        'Label215
        '
        Me.Label215.Height = 0.1666667!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 2.708333!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label215.Tag = ""
        Me.Label215.Text = "City"
        Me.Label215.Top = 0.2916667!
        Me.Label215.Width = 1.353472!
        '
        'Label216
        '
        Me.Label216.Height = 0.1666667!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 4.0625!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label216.Tag = ""
        Me.Label216.Text = "Zip Code"
        Me.Label216.Top = 0.2916667!
        Me.Label216.Width = 0.7284722!
        '
        'Label217
        '
        Me.Label217.Height = 0.1666667!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 4.791667!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label217.Tag = ""
        Me.Label217.Text = "Phone"
        Me.Label217.Top = 0.2916667!
        Me.Label217.Width = 0.9993055!
        '
        'Label218
        '
        Me.Label218.Height = 0.1666667!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 5.791667!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label218.Tag = ""
        Me.Label218.Text = "Provider Type"
        Me.Label218.Top = 0.2916667!
        Me.Label218.Width = 1.207639!
        '
        'Label219
        '
        Me.Label219.Height = 0.423!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 7.0!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; vertical-align" &
    ": middle"
        Me.Label219.Tag = ""
        Me.Label219.Text = "Enrollment    Count"
        Me.Label219.Top = 0.042!
        Me.Label219.Width = 0.9479165!
        '
        'Label220
        '
        Me.Label220.Height = 0.4270833!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 8.0!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label220.Tag = ""
        Me.Label220.Text = "Licensed Infant Capacity"
        Me.Label220.Top = 0.04166668!
        Me.Label220.Width = 0.5625!
        '
        'Label221
        '
        Me.Label221.Height = 0.4270833!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 9.254861!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label221.Tag = ""
        Me.Label221.Text = "Licensed School Age Capacity"
        Me.Label221.Top = 0.04166668!
        Me.Label221.Width = 0.6875!
        '
        'Label222
        '
        Me.Label222.Height = 0.4270833!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 8.583333!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label222.Tag = ""
        Me.Label222.Text = "Licensed Pre-School Capacity"
        Me.Label222.Top = 0.04166668!
        Me.Label222.Width = 0.6666667!
        '
        'Label223
        '
        Me.Label223.Height = 0.5625!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 9.927083!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label223.Tag = ""
        Me.Label223.Text = "Licensed  FCC Capacity    "
        Me.Label223.Top = 0.04166668!
        Me.Label223.Width = 0.5729167!
        '
        'GroupByLabel
        '
        Me.GroupByLabel.DataField = "GroupByLabel"
        Me.GroupByLabel.Height = 0.1666667!
        Me.GroupByLabel.Left = 0.0!
        Me.GroupByLabel.Name = "GroupByLabel"
        Me.GroupByLabel.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-a" &
    "lign: left"
        Me.GroupByLabel.Tag = ""
        Me.GroupByLabel.Text = "GroupByLabel"
        Me.GroupByLabel.Top = 0.0!
        Me.GroupByLabel.Width = 1.0!
        '
        'GroupBy
        '
        Me.GroupBy.DataField = "GroupBy"
        Me.GroupBy.Height = 0.1666667!
        Me.GroupBy.Left = 1.0!
        Me.GroupBy.Name = "GroupBy"
        Me.GroupBy.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-ali" &
    "gn: left"
        Me.GroupBy.Tag = ""
        Me.GroupBy.Text = "GroupBy"
        Me.GroupBy.Top = 0.0!
        Me.GroupBy.Width = 5.906!
        '
        'Line234
        '
        Me.Line234.Height = 0.0!
        Me.Line234.Left = 0.0!
        Me.Line234.LineWeight = 0.0!
        Me.Line234.Name = "Line234"
        Me.Line234.Tag = ""
        Me.Line234.Top = 0.4583333!
        Me.Line234.Width = 10.45833!
        Me.Line234.X1 = 0.0!
        Me.Line234.X2 = 10.45833!
        Me.Line234.Y1 = 0.4583333!
        Me.Line234.Y2 = 0.4583333!
        '
        'GroupByFooter
        '
        Me.GroupByFooter.CanGrow = False
        Me.GroupByFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text231, Me.txtProviderTypeTotal, Me.Line3})
        Me.GroupByFooter.Height = 0.2503333!
        Me.GroupByFooter.KeepTogether = True
        Me.GroupByFooter.Name = "GroupByFooter"
        '
        'Text231
        '
        Me.Text231.DataField = "TotalProviderGroupBy"
        Me.Text231.Height = 0.2083333!
        Me.Text231.Left = 2.99!
        Me.Text231.Name = "Text231"
        Me.Text231.Style = "background-color: White; color: Black; font-weight: bold; text-align: right"
        Me.Text231.Tag = ""
        Me.Text231.Text = "='Total Number of Providers: '+Trim([GroupBy])"
        Me.Text231.Top = 0.042!
        Me.Text231.Width = 6.052083!
        '
        'txtProviderTypeTotal
        '
        Me.txtProviderTypeTotal.Height = 0.2083333!
        Me.txtProviderTypeTotal.Left = 9.125!
        Me.txtProviderTypeTotal.Name = "txtProviderTypeTotal"
        Me.txtProviderTypeTotal.Style = "background-color: White; color: Black; font-weight: bold; text-align: right"
        Me.txtProviderTypeTotal.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtProviderTypeTotal.Tag = ""
        Me.txtProviderTypeTotal.Text = "=[pcount]"
        Me.txtProviderTypeTotal.Top = 0.042!
        Me.txtProviderTypeTotal.Width = 1.333333!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 3.042!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 7.395!
        Me.Line3.X1 = 3.042!
        Me.Line3.X2 = 10.437!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ProviderCountReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupByHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupByFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1" &
            "0pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading" &
            "2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.City, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnrollmentCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicCapInf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicCapPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicCapSA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LicCapFCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pCount1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupByLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderTypeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Line80 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents City As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Phone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents EnrollmentCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LicCapInf As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LicCapPS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LicCapSA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LicCapFCC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents txtReportTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line159 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line160 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupByHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupByFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtProviderTypeTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text231 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label214 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label216 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label217 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label218 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label219 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label221 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label222 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupByLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupBy As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line234 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents pCount1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
