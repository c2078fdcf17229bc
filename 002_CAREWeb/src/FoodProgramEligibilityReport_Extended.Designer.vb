<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FoodProgramEligibilityReport_Extended
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEnrolledDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text97 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTransferDropDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtDateRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label380 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label381 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label382 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label383 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblContinued As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ClassNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ClassNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox2 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox8 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents EligibilityStatusHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents EligibiiltyStatusFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents txtTotalEnrolledLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTotalEnrolled As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents boSignText1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lblSignText2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSignText3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents boSignText2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents boSignText3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lblSignText4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSignText5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FoodProgramEligibilityReport_Extended))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label380 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label381 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label147 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblContinued = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEnrolledDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text97 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTransferDropDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.txtTotalEnrolledLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalEnrolled = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.boSignText1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblSignText2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSignText3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.boSignText2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.boSignText3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblSignText4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSignText5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ClassNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ClassNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.EligibilityStatusHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.EligibiiltyStatusFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblContinued, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnrolledDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTransferDropDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalEnrolledLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSignText2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSignText3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSignText4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSignText5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label36, Me.txtDateRange, Me.Label380, Me.Label381, Me.Label382, Me.Label383, Me.Label147, Me.lblContinued, Me.ReportInfo2})
        Me.PageHeader.Height = 1.020833!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label36
        '
        Me.Label36.Height = 0.2291667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.04166667!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label36.Tag = ""
        Me.Label36.Text = "CACFP"
        Me.Label36.Top = 0.34375!
        Me.Label36.Width = 7.90625!
        '
        'txtDateRange
        '
        Me.txtDateRange.CanGrow = False
        Me.txtDateRange.DataField = "DateRange"
        Me.txtDateRange.Height = 0.1666667!
        Me.txtDateRange.Left = 4.0!
        Me.txtDateRange.Name = "txtDateRange"
        Me.txtDateRange.Style = "color: Black; font-weight: bold; text-align: center"
        Me.txtDateRange.Tag = ""
        Me.txtDateRange.Text = "=[Forms]![frptFoodProgramEligibility]![txtStartDate] & "" - "" & [Forms]![frptFoodProgramEligibility]![txtStopDate]"
        Me.txtDateRange.Top = 0.7916667!
        Me.txtDateRange.Visible = False
        Me.txtDateRange.Width = 1.083333!
        '
        'Label380
        '
        Me.Label380.Height = 0.1666667!
        Me.Label380.HyperLink = Nothing
        Me.Label380.Left = 0!
        Me.Label380.Name = "Label380"
        Me.Label380.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label380.Tag = ""
        Me.Label380.Text = "CALIFORNIA DEPARTMENT OF EDUCATION"
        Me.Label380.Top = 0!
        Me.Label380.Width = 2.395833!
        '
        'Label381
        '
        Me.Label381.Height = 0.1666667!
        Me.Label381.HyperLink = Nothing
        Me.Label381.Left = 0!
        Me.Label381.Name = "Label381"
        Me.Label381.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label381.Tag = ""
        Me.Label381.Text = "NUTRITION SERVICES DIVISION"
        Me.Label381.Top = 0.1666667!
        Me.Label381.Width = 2.395833!
        '
        'Label382
        '
        Me.Label382.Height = 0.1666667!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 5.53125!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label382.Tag = ""
        Me.Label382.Text = "CHILD AND ADULT CARE FOOD PROGRAM"
        Me.Label382.Top = 0!
        Me.Label382.Width = 2.416667!
        '
        'Label383
        '
        Me.Label383.Height = 0.1666667!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 5.53125!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label383.Tag = ""
        Me.Label383.Text = "CACFP 14 (REV. 6/2015)"
        Me.Label383.Top = 0.1666667!
        Me.Label383.Width = 2.416667!
        '
        'Label147
        '
        Me.Label147.Height = 0.2291667!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 2.083333!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label147.Tag = ""
        Me.Label147.Text = "AGENCY ENROLLMENT/ELIGIBILITY ROSTER"
        Me.Label147.Top = 0.5208333!
        Me.Label147.Width = 3.71875!
        '
        'lblContinued
        '
        Me.lblContinued.Height = 0.2291667!
        Me.lblContinued.HyperLink = Nothing
        Me.lblContinued.Left = 5.802083!
        Me.lblContinued.Name = "lblContinued"
        Me.lblContinued.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.lblContinued.Tag = ""
        Me.lblContinued.Text = " - (Continued)"
        Me.lblContinued.Top = 0.5208333!
        Me.lblContinued.Visible = False
        Me.lblContinued.Width = 1.135417!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 6.0!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: normal; font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.7920001!
        Me.ReportInfo2.Width = 1.9479!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox10, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5, Me.CheckBox6, Me.CheckBox7, Me.CheckBox8, Me.txtChildName, Me.txtEnrolledDate, Me.Text97, Me.txtTransferDropDate})
        Me.Detail1.Height = 0.219!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.DataField = "ReportTotal"
        Me.TextBox10.Height = 0.2083333!
        Me.TextBox10.Left = 0!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: LightCyan; color: Black; font-weight: bold; text-align: center"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "ReportTotal"
        Me.TextBox10.Top = 0!
        Me.TextBox10.Visible = False
        Me.TextBox10.Width = 0.75!
        '
        'CheckBox1
        '
        Me.CheckBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox1.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.DataField = "Free"
        Me.CheckBox1.Height = 0.219!
        Me.CheckBox1.Left = 1.788!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0!
        Me.CheckBox1.Width = 0.4!
        '
        'CheckBox2
        '
        Me.CheckBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox2.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.DataField = "Reduced"
        Me.CheckBox2.Height = 0.219!
        Me.CheckBox2.Left = 2.183!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0!
        Me.CheckBox2.Width = 0.4!
        '
        'CheckBox3
        '
        Me.CheckBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox3.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.DataField = "Base"
        Me.CheckBox3.Height = 0.219!
        Me.CheckBox3.Left = 2.583!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 0!
        Me.CheckBox3.Width = 0.421!
        '
        'CheckBox4
        '
        Me.CheckBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox4.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.DataField = "SubsidizedCare"
        Me.CheckBox4.Height = 0.219!
        Me.CheckBox4.Left = 2.996!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 0!
        Me.CheckBox4.Width = 0.4!
        '
        'CheckBox5
        '
        Me.CheckBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox5.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox5.DataField = "FosterChild"
        Me.CheckBox5.Height = 0.219!
        Me.CheckBox5.Left = 3.396!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 0!
        Me.CheckBox5.Width = 0.4!
        '
        'CheckBox6
        '
        Me.CheckBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox6.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6.Height = 0.219!
        Me.CheckBox6.Left = 3.792!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 0!
        Me.CheckBox6.Width = 0.42!
        '
        'CheckBox7
        '
        Me.CheckBox7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox7.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox7.Height = 0.219!
        Me.CheckBox7.Left = 4.208!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 0!
        Me.CheckBox7.Width = 0.4580001!
        '
        'CheckBox8
        '
        Me.CheckBox8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.CheckBox8.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox8.DataField = "CategoricalFree"
        Me.CheckBox8.Height = 0.219!
        Me.CheckBox8.Left = 4.667!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 0!
        Me.CheckBox8.Width = 0.4309997!
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.21875!
        Me.txtChildName.Left = 0.04166667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=FixName([FirstName],[LastName],[Forms]![frptFoodProgramEligibility]![cmbSortChild])"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 1.75!
        '
        'txtEnrolledDate
        '
        Me.txtEnrolledDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.CanGrow = False
        Me.txtEnrolledDate.DataField = "FirstEnrolled"
        Me.txtEnrolledDate.Height = 0.21875!
        Me.txtEnrolledDate.Left = 5.082639!
        Me.txtEnrolledDate.Name = "txtEnrolledDate"
        Me.txtEnrolledDate.OutputFormat = resources.GetString("txtEnrolledDate.OutputFormat")
        Me.txtEnrolledDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtEnrolledDate.Tag = ""
        Me.txtEnrolledDate.Text = "FirstEnrolled"
        Me.txtEnrolledDate.Top = 0!
        Me.txtEnrolledDate.Width = 0.8645833!
        '
        'Text97
        '
        Me.Text97.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text97.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text97.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text97.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text97.CanGrow = False
        Me.Text97.DataField = "FoodProgramCertDate"
        Me.Text97.Height = 0.21875!
        Me.Text97.Left = 6.947917!
        Me.Text97.Name = "Text97"
        Me.Text97.OutputFormat = resources.GetString("Text97.OutputFormat")
        Me.Text97.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.Text97.Tag = ""
        Me.Text97.Text = "FoodProgramCertDate"
        Me.Text97.Top = 0!
        Me.Text97.Width = 1.0!
        '
        'txtTransferDropDate
        '
        Me.txtTransferDropDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTransferDropDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTransferDropDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTransferDropDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTransferDropDate.CanGrow = False
        Me.txtTransferDropDate.DataField = "TrasnferDate"
        Me.txtTransferDropDate.Height = 0.21875!
        Me.txtTransferDropDate.Left = 5.947917!
        Me.txtTransferDropDate.Name = "txtTransferDropDate"
        Me.txtTransferDropDate.OutputFormat = resources.GetString("txtTransferDropDate.OutputFormat")
        Me.txtTransferDropDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtTransferDropDate.Tag = ""
        Me.txtTransferDropDate.Text = "TrasnferDate"
        Me.txtTransferDropDate.Top = 0!
        Me.txtTransferDropDate.Width = 1.0!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanShrink = True
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotalEnrolledLabel, Me.txtTotalEnrolled, Me.boSignText1, Me.lblSignText2, Me.lblSignText3, Me.boSignText2, Me.boSignText3, Me.lblSignText4, Me.lblSignText5, Me.TextBox11})
        Me.ReportFooter.Height = 1.395833!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PrintAtBottom = True
        '
        'txtTotalEnrolledLabel
        '
        Me.txtTotalEnrolledLabel.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalEnrolledLabel.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalEnrolledLabel.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalEnrolledLabel.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalEnrolledLabel.Height = 0.2083333!
        Me.txtTotalEnrolledLabel.Left = 0.042!
        Me.txtTotalEnrolledLabel.Name = "txtTotalEnrolledLabel"
        Me.txtTotalEnrolledLabel.Style = "background-color: Silver; color: Black; font-weight: bold; text-align: left"
        Me.txtTotalEnrolledLabel.Tag = ""
        Me.txtTotalEnrolledLabel.Text = "TOTAL ENROLLED"
        Me.txtTotalEnrolledLabel.Top = 0!
        Me.txtTotalEnrolledLabel.Width = 4.958333!
        '
        'txtTotalEnrolled
        '
        Me.txtTotalEnrolled.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalEnrolled.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalEnrolled.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalEnrolled.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTotalEnrolled.DataField = "ReportTotal"
        Me.txtTotalEnrolled.Height = 0.2083333!
        Me.txtTotalEnrolled.Left = 5.000333!
        Me.txtTotalEnrolled.Name = "txtTotalEnrolled"
        Me.txtTotalEnrolled.Style = "background-color: White; color: Black; font-weight: bold; text-align: center"
        Me.txtTotalEnrolled.Tag = ""
        Me.txtTotalEnrolled.Text = "ReportTotal"
        Me.txtTotalEnrolled.Top = 0!
        Me.txtTotalEnrolled.Width = 0.75!
        '
        'boSignText1
        '
        Me.boSignText1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText1.Height = 0.6666667!
        Me.boSignText1.Left = 0.042!
        Me.boSignText1.Name = "boSignText1"
        Me.boSignText1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.boSignText1.Tag = ""
        Me.boSignText1.Top = 0.312!
        Me.boSignText1.Width = 7.90625!
        '
        'lblSignText2
        '
        Me.lblSignText2.Height = 0.4166667!
        Me.lblSignText2.HyperLink = Nothing
        Me.lblSignText2.Left = 0.136!
        Me.lblSignText2.Name = "lblSignText2"
        Me.lblSignText2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblSignText2.Tag = ""
        Me.lblSignText2.Text = resources.GetString("lblSignText2.Text")
        Me.lblSignText2.Top = 0.375!
        Me.lblSignText2.Width = 7.552!
        '
        'lblSignText3
        '
        Me.lblSignText3.Height = 0.1875!
        Me.lblSignText3.HyperLink = Nothing
        Me.lblSignText3.Left = 0.1253333!
        Me.lblSignText3.Name = "lblSignText3"
        Me.lblSignText3.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblSignText3.Tag = ""
        Me.lblSignText3.Text = "I hereby certify that all of the above enrollment/eligibility information is true and correct."
        Me.lblSignText3.Top = 0.7911667!
        Me.lblSignText3.Width = 7.697917!
        '
        'boSignText2
        '
        Me.boSignText2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText2.Height = 0.3854167!
        Me.boSignText2.Left = 0.042!
        Me.boSignText2.Name = "boSignText2"
        Me.boSignText2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.boSignText2.Tag = ""
        Me.boSignText2.Top = 0.9786667!
        Me.boSignText2.Width = 4.666667!
        '
        'boSignText3
        '
        Me.boSignText3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.boSignText3.Height = 0.3854167!
        Me.boSignText3.Left = 4.708666!
        Me.boSignText3.Name = "boSignText3"
        Me.boSignText3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.boSignText3.Tag = ""
        Me.boSignText3.Top = 0.9786667!
        Me.boSignText3.Width = 3.239583!
        '
        'lblSignText4
        '
        Me.lblSignText4.Height = 0.1666667!
        Me.lblSignText4.HyperLink = Nothing
        Me.lblSignText4.Left = 0.1253333!
        Me.lblSignText4.Name = "lblSignText4"
        Me.lblSignText4.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.lblSignText4.Tag = ""
        Me.lblSignText4.Text = "SIGNATURE OF SPONSOR REPRESENTATIVE"
        Me.lblSignText4.Top = 1.020333!
        Me.lblSignText4.Width = 2.833333!
        '
        'lblSignText5
        '
        Me.lblSignText5.Height = 0.1666667!
        Me.lblSignText5.HyperLink = Nothing
        Me.lblSignText5.Left = 4.792!
        Me.lblSignText5.Name = "lblSignText5"
        Me.lblSignText5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.lblSignText5.Tag = ""
        Me.lblSignText5.Text = "DATE"
        Me.lblSignText5.Top = 1.020333!
        Me.lblSignText5.Width = 2.833333!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.167!
        Me.TextBox11.Left = 0.136!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-family: Arial; font-size: 8pt; font-style: italic; font-weight: normal; text-justify: auto; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox11.Text = "For Profit Sites:" & vbCrLf
        Me.TextBox11.Top = 0.375!
        Me.TextBox11.Width = 0.8850001!
        '
        'ClassNameHeader
        '
        Me.ClassNameHeader.CanGrow = False
        Me.ClassNameHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Label21, Me.Label2, Me.Label3, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.Label1, Me.Label4, Me.Label19})
        Me.ClassNameHeader.DataField = "ClassroomID"
        Me.ClassNameHeader.Height = 1.37475!
        Me.ClassNameHeader.KeepTogether = True
        Me.ClassNameHeader.Name = "ClassNameHeader"
        Me.ClassNameHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.2083!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.7708!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-align: justify"
        Me.Label2.Tag = ""
        Me.Label2.Text = "SITE NAME/ROOM"
        Me.Label2.Top = 0!
        Me.Label2.Width = 2.333!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.2083!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.1042!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-align: justify"
        Me.Label3.Tag = ""
        Me.Label3.Text = "MONTH"
        Me.Label3.Top = 0!
        Me.Label3.Width = 1.1354!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.656!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.042!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = vbCrLf & "CHILD NAME"
        Me.Label5.Top = 0.71!
        Me.Label5.Width = 1.75!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.406!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.792!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "background-color: Silver; color: Black; font-size: 6pt; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = vbCrLf & "ELIGIBILITY DETERMINATION"
        Me.Label6.Top = 0.71!
        Me.Label6.Width = 1.167!
        '
        'Label7
        '
        Me.Label7.Angle = 2700
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.656!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.9482!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: Silver; font-size: 7pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label7.Tag = ""
        Me.Label7.Text = vbCrLf & "CERT. " & vbCrLf & "DATE"
        Me.Label7.Top = 0.71!
        Me.Label7.Width = 1.0!
        '
        'Label8
        '
        Me.Label8.Angle = 2700
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 0.656!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 5.9482!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: Silver; font-size: 7pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = vbCrLf & "TRANSFER " & vbCrLf & "       OR " & vbCrLf & "DROP DATE"
        Me.Label8.Top = 0.71!
        Me.Label8.Width = 1.0!
        '
        'Label9
        '
        Me.Label9.Angle = 2700
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.656!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.098!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: Silver; font-size: 7pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label9.Tag = ""
        Me.Label9.Text = "         " & vbCr & " DATE" & vbCrLf & " ENROLLED"
        Me.Label9.Top = 0.71!
        Me.Label9.Width = 0.8502002!
        '
        'Label10
        '
        Me.Label10.Angle = 2700
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.656!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "background-color: Silver; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = vbCr & " CATEGORICAL"
        Me.Label10.Top = 0.71!
        Me.Label10.Width = 0.4313!
        '
        'Label11
        '
        Me.Label11.Angle = 2700
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.656!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.959!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: Silver; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label11.Tag = ""
        Me.Label11.Text = ""
        Me.Label11.Top = 0.71!
        Me.Label11.Width = 0.4412999!
        '
        'Label12
        '
        Me.Label12.Angle = 2700
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.656!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 3.371!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "background-color: Silver; font-size: 7pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "FOSTER CHILD"
        Me.Label12.Top = 0.71!
        Me.Label12.Width = 0.4250001!
        '
        'Label13
        '
        Me.Label13.Angle = 2700
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.656!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 3.792!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: Silver; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "EARLY/HEAD/" & vbCrLf & "EVEN START" & vbCrLf & "ELIGIBILITY" & vbCrLf
        Me.Label13.Top = 0.71!
        Me.Label13.Width = 0.4208!
        '
        'Label14
        '
        Me.Label14.Angle = 2700
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.656!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.2079!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: Silver; font-size: 7pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = vbCrLf & "MIGRANT"
        Me.Label14.Top = 0.71!
        Me.Label14.Width = 0.4618!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.281!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.792!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "F"
        Me.Label15.Top = 1.085!
        Me.Label15.Width = 0.4!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.281!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.188!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label16.Tag = ""
        Me.Label16.Text = "R"
        Me.Label16.Top = 1.085!
        Me.Label16.Width = 0.4!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.281!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.584!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label17.Tag = ""
        Me.Label17.Text = "B"
        Me.Label17.Top = 1.085!
        Me.Label17.Width = 0.375!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "AgencySponsorName"
        Me.TextBox2.Height = 0.355!
        Me.TextBox2.Left = 0.04200006!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 8pt; vertical-align: top"
        Me.TextBox2.Text = "AgencySponsorName"
        Me.TextBox2.Top = 0.208!
        Me.TextBox2.Width = 3.729!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "ProviderClassroom"
        Me.TextBox3.Height = 0.355!
        Me.TextBox3.Left = 3.771!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-size: 8pt; vertical-align: top"
        Me.TextBox3.Text = "ProviderClassroom"
        Me.TextBox3.Top = 0.208!
        Me.TextBox3.Width = 2.333!
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "Month"
        Me.TextBox4.Height = 0.355!
        Me.TextBox4.Left = 6.104!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-size: 8pt; vertical-align: top"
        Me.TextBox4.Text = "Month"
        Me.TextBox4.Top = 0.208!
        Me.TextBox4.Width = 1.136!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "Year"
        Me.TextBox5.Height = 0.355!
        Me.TextBox5.Left = 7.24!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-size: 8pt; vertical-align: top"
        Me.TextBox5.Text = "Year"
        Me.TextBox5.Top = 0.208!
        Me.TextBox5.Width = 0.7079997!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0417!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-align: justify"
        Me.Label1.Tag = ""
        Me.Label1.Text = "AGENCY/SPONSOR NAME"
        Me.Label1.Top = 0!
        Me.Label1.Width = 3.7292!
        '
        'Label4
        '
        Me.Label4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Height = 0.2083!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 7.24!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: bold; text-align: justify"
        Me.Label4.Tag = ""
        Me.Label4.Text = "YEAR"
        Me.Label4.Top = 0!
        Me.Label4.Width = 0.7083!
        '
        'Label19
        '
        Me.Label19.Angle = 2700
        Me.Label19.Height = 0.5540001!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 3.218!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 6pt; text-align: center; ddo-char-set: 1"
        Me.Label19.Text = "SUBSIDIZED   "
        Me.Label19.Top = 0.7600001!
        Me.Label19.Width = 0.1470001!
        '
        'Label21
        '
        Me.Label21.Angle = 2700
        Me.Label21.Height = 0.5539998!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.004!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label21.Text = "    CARE " & vbCrLf & "(TITLE XX)"
        Me.Label21.Top = 0.7600001!
        Me.Label21.Width = 0.2139997!
        '
        'ClassNameFooter
        '
        Me.ClassNameFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9})
        Me.ClassNameFooter.Height = 0.2083!
        Me.ClassNameFooter.Name = "ClassNameFooter"
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Height = 0.2083!
        Me.TextBox1.Left = 0.0417!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "TOTALS FOR THIS PAGE"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.75!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.DataField = "Free"
        Me.TextBox6.Height = 0.208!
        Me.TextBox6.Left = 1.792!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "text-align: center"
        Me.TextBox6.SummaryGroup = "ClassNameHeader"
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox6.Text = "CountFree"
        Me.TextBox6.Top = 0!
        Me.TextBox6.Width = 0.3960001!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.DataField = "Reduced"
        Me.TextBox7.Height = 0.208!
        Me.TextBox7.Left = 2.183!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "text-align: center"
        Me.TextBox7.SummaryGroup = "ClassNameHeader"
        Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox7.Text = "CountReduced"
        Me.TextBox7.Top = 0!
        Me.TextBox7.Width = 0.404!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.DataField = "Base"
        Me.TextBox8.Height = 0.208!
        Me.TextBox8.Left = 2.587!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "text-align: center"
        Me.TextBox8.SummaryGroup = "ClassNameHeader"
        Me.TextBox8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox8.Text = "CountBase"
        Me.TextBox8.Top = 0!
        Me.TextBox8.Width = 0.417!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.DataField = "SubsidizedCare"
        Me.TextBox9.Height = 0.208!
        Me.TextBox9.Left = 2.996!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "text-align: center"
        Me.TextBox9.SummaryGroup = "ClassNameHeader"
        Me.TextBox9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox9.Text = "CountSubsidizedCare"
        Me.TextBox9.Top = 0!
        Me.TextBox9.Width = 0.4000001!
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.Height = 0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.DataField = "ProviderID"
        Me.ProviderIDHeader.Height = 0!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'EligibilityStatusHeader
        '
        Me.EligibilityStatusHeader.Height = 0!
        Me.EligibilityStatusHeader.Name = "EligibilityStatusHeader"
        '
        'EligibiiltyStatusFooter
        '
        Me.EligibiiltyStatusFooter.Height = 0!
        Me.EligibiiltyStatusFooter.Name = "EligibiiltyStatusFooter"
        '
        'FoodProgramEligibilityReport_Extended
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFoodProgramEligibility]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.9583!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ClassNameHeader)
        Me.Sections.Add(Me.EligibilityStatusHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.EligibiiltyStatusFooter)
        Me.Sections.Add(Me.ClassNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblContinued, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnrolledDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransferDropDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalEnrolledLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSignText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSignText3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSignText4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSignText5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
