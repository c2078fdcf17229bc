<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IncomeCalculationSheetReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblPageHeader = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalcTotalHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text47 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalcTotalAmountDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMaxRowID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label763 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFoodProgramEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFoodProgramEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyFeeEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyFeeEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtIncomeAssessment = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyFeeTypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStateMedian = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.shpFoodProgram = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.shpFamilyFees = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtIncomeTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblIncomeTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFoodProgramIncomeTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFoodProgramIncomeTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFamilyFees = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblFoodProgram = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSize = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblRank = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRank = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPercentile = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblPercentile = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFullTimeFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPartTimeFee = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkWaiveFee = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.lblFoodProgramSize = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFoodProgramSize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkWaiveFoodProgramEligibility = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.lblFoodProgramEligibility = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFoodProgramEligibility = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyFeeSchedule = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyFeeSchedule = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilyFeeType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblFamilyFeeType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSMI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSMI = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtIncomeCalculationMethod = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalcTotalAmountDetailSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line65 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtCalcTotalAmount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.lblPageHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalcTotalHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalcTotalAmountDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxRowID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label763, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFoodProgramEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFoodProgramEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeAssessment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeTypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStateMedian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIncomeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFoodProgramIncomeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFoodProgramIncomeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFoodProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPercentile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPercentile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFullTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWaiveFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFoodProgramSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFoodProgramSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWaiveFoodProgramEligibility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFoodProgramEligibility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFoodProgramEligibility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFeeSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyFeeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSMI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeCalculationMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalcTotalAmountDetailSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalcTotalAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblPageHeader})
        Me.PageHeader.Height = 0.6458334!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblPageHeader
        '
        Me.lblPageHeader.Height = 0.2916667!
        Me.lblPageHeader.HyperLink = Nothing
        Me.lblPageHeader.Left = 0.004861111!
        Me.lblPageHeader.Name = "lblPageHeader"
        Me.lblPageHeader.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center; text-justif" &
    "y: distribute"
        Me.lblPageHeader.Tag = ""
        Me.lblPageHeader.Text = "Income Assessment  Worksheet"
        Me.lblPageHeader.Top = 0.0!
        Me.lblPageHeader.Width = 8.0!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text44, Me.txtCalcTotalHours, Me.Text46, Me.Text47, Me.txtCalcTotalAmountDetail, Me.txtCalcTotalAmount})
        Me.Detail1.Height = 0.25!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Text44
        '
        Me.Text44.CanGrow = False
        Me.Text44.DataField = "=""Pay Period: "" + "" "" + [IncomePayPeriod]"
        Me.Text44.Height = 0.1666667!
        Me.Text44.Left = 2.354!
        Me.Text44.MultiLine = False
        Me.Text44.Name = "Text44"
        Me.Text44.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text44.Tag = ""
        Me.Text44.Text = "=""Pay Period: "" + "" "" + [IncomePayPeriod]"
        Me.Text44.Top = 0.083!
        Me.Text44.Width = 1.216!
        '
        'txtCalcTotalHours
        '
        Me.txtCalcTotalHours.CanGrow = False
        Me.txtCalcTotalHours.DataField = "=""Hours: "" + [CalcWeeklyHoursString]"
        Me.txtCalcTotalHours.DistinctField = ""
        Me.txtCalcTotalHours.Height = 0.1666667!
        Me.txtCalcTotalHours.Left = 3.599!
        Me.txtCalcTotalHours.MultiLine = False
        Me.txtCalcTotalHours.Name = "txtCalcTotalHours"
        Me.txtCalcTotalHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtCalcTotalHours.SummaryGroup = ""
        Me.txtCalcTotalHours.Tag = ""
        Me.txtCalcTotalHours.Text = "=""Hours: "" + [CalcWeeklyHoursString]"
        Me.txtCalcTotalHours.Top = 0.083!
        Me.txtCalcTotalHours.Width = 1.364!
        '
        'Text46
        '
        Me.Text46.CanGrow = False
        Me.Text46.DataField = "= ""Multiplier: "" + [IncomePayPeriodMultiplierString]"
        Me.Text46.Height = 0.1666667!
        Me.Text46.Left = 6.447001!
        Me.Text46.MultiLine = False
        Me.Text46.Name = "Text46"
        Me.Text46.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text46.Tag = ""
        Me.Text46.Text = "= ""Multiplier: "" + [IncomePayPeriodMultiplierString]"
        Me.Text46.Top = 0.083!
        Me.Text46.Width = 1.286!
        '
        'Text47
        '
        Me.Text47.DataField = "=""Description: "" + [IncomeDescription]"
        Me.Text47.Height = 0.1666667!
        Me.Text47.Left = 0.396!
        Me.Text47.Name = "Text47"
        Me.Text47.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text47.Tag = ""
        Me.Text47.Text = "=""Description: "" + [IncomeDescription]"
        Me.Text47.Top = 0.083!
        Me.Text47.Width = 1.958!
        '
        'txtCalcTotalAmountDetail
        '
        Me.txtCalcTotalAmountDetail.DataField = "CalcTotalAmount"
        Me.txtCalcTotalAmountDetail.DistinctField = "FamilyIncomeCalculationID"
        Me.txtCalcTotalAmountDetail.Height = 0.1666667!
        Me.txtCalcTotalAmountDetail.Left = 7.793!
        Me.txtCalcTotalAmountDetail.Name = "txtCalcTotalAmountDetail"
        Me.txtCalcTotalAmountDetail.OutputFormat = ""
        Me.txtCalcTotalAmountDetail.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtCalcTotalAmountDetail.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCalcTotalAmountDetail.Tag = ""
        Me.txtCalcTotalAmountDetail.Text = "CalcTotalAmount"
        Me.txtCalcTotalAmountDetail.Top = 0.083!
        Me.txtCalcTotalAmountDetail.Visible = False
        Me.txtCalcTotalAmountDetail.Width = 0.197!
        '
        'txtMaxRowID
        '
        Me.txtMaxRowID.DataField = "MaxRowID"
        Me.txtMaxRowID.Height = 0.1666667!
        Me.txtMaxRowID.Left = 3.129!
        Me.txtMaxRowID.Name = "txtMaxRowID"
        Me.txtMaxRowID.OutputFormat = ""
        Me.txtMaxRowID.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtMaxRowID.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Max
        Me.txtMaxRowID.Tag = ""
        Me.txtMaxRowID.Text = "MaxRowID"
        Me.txtMaxRowID.Top = 0.08400001!
        Me.txtMaxRowID.Visible = False
        Me.txtMaxRowID.Width = 0.1350002!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label763, Me.ReportInfo1})
        Me.PageFooter.Name = "PageFooter"
        '
        'Label763
        '
        Me.Label763.Height = 0.2083333!
        Me.Label763.HyperLink = Nothing
        Me.Label763.Left = 5.974!
        Me.Label763.Name = "Label763"
        Me.Label763.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Label763.Tag = ""
        Me.Label763.Text = "Date Printed:"
        Me.Label763.Top = 0.0!
        Me.Label763.Width = 0.8333333!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 6.849!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Arial; font-size: 9pt; font-style: normal; font-weight" &
    ": normal"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 1.167!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label6, Me.Line25, Me.Text26, Me.Label27, Me.Text28, Me.Label29, Me.Text30, Me.Label31, Me.txtFoodProgramEffectiveDate, Me.lblFoodProgramEffectiveDate, Me.txtFamilyFeeEffectiveDate, Me.lblFamilyFeeEffectiveDate, Me.Label41, Me.Line1, Me.TextBox1, Me.Label5, Me.TextBox2, Me.Label2, Me.txtIncomeAssessment, Me.txtFamilyFeeTypeID, Me.txtStateMedian})
        Me.GroupHeader1.DataField = "IncomeFeeID"
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 2.128222!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.546!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Source:"
        Me.Label1.Top = 1.937!
        Me.Label1.Width = 1.583333!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 7.124667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: right"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Monthly Total"
        Me.Label6.Top = 1.937333!
        Me.Label6.Width = 0.875!
        '
        'Line25
        '
        Me.Line25.Height = 0.0!
        Me.Line25.Left = 0.004666671!
        Me.Line25.LineWeight = 2.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 2.114333!
        Me.Line25.Width = 8.916667!
        Me.Line25.X1 = 0.004666671!
        Me.Line25.X2 = 8.921333!
        Me.Line25.Y1 = 2.114333!
        Me.Line25.Y2 = 2.114333!
        '
        'Text26
        '
        Me.Text26.DataField = "FamilyID"
        Me.Text26.Height = 0.2083333!
        Me.Text26.Left = 0.75!
        Me.Text26.Name = "Text26"
        Me.Text26.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text26.Tag = ""
        Me.Text26.Text = "FamilyID"
        Me.Text26.Top = 0.406!
        Me.Text26.Width = 0.8230001!
        '
        'Label27
        '
        Me.Label27.Height = 0.2083333!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.0419999!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Family ID:"
        Me.Label27.Top = 0.406!
        Me.Label27.Width = 0.656!
        '
        'Text28
        '
        Me.Text28.CanGrow = False
        Me.Text28.DataField = "PrimaryParent"
        Me.Text28.Height = 0.198!
        Me.Text28.Left = 1.167!
        Me.Text28.Name = "Text28"
        Me.Text28.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text28.Tag = ""
        Me.Text28.Text = "PrimaryParent"
        Me.Text28.Top = 0.729!
        Me.Text28.Width = 3.403!
        '
        'Label29
        '
        Me.Label29.Height = 0.1979167!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.04199994!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Primary Parent:"
        Me.Label29.Top = 0.729!
        Me.Label29.Width = 1.072917!
        '
        'Text30
        '
        Me.Text30.DataField = "EffectiveDate"
        Me.Text30.Height = 0.1666667!
        Me.Text30.Left = 7.125!
        Me.Text30.Name = "Text30"
        Me.Text30.OutputFormat = "M/d/yyyy"
        Me.Text30.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: right; ddo-char-set: 1"
        Me.Text30.Tag = ""
        Me.Text30.Text = "EffectiveDate"
        Me.Text30.Top = 0.448!
        Me.Text30.Width = 0.8906655!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 5.692!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Income Effective Date:"
        Me.Label31.Top = 0.4480001!
        Me.Label31.Width = 1.395833!
        '
        'txtFoodProgramEffectiveDate
        '
        Me.txtFoodProgramEffectiveDate.DataField = "FoodProgramCertDate"
        Me.txtFoodProgramEffectiveDate.Height = 0.1666667!
        Me.txtFoodProgramEffectiveDate.Left = 7.114667!
        Me.txtFoodProgramEffectiveDate.Name = "txtFoodProgramEffectiveDate"
        Me.txtFoodProgramEffectiveDate.OutputFormat = "M/d/yyyy"
        Me.txtFoodProgramEffectiveDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtFoodProgramEffectiveDate.Tag = ""
        Me.txtFoodProgramEffectiveDate.Text = "FoodProgramCertDate"
        Me.txtFoodProgramEffectiveDate.Top = 1.073!
        Me.txtFoodProgramEffectiveDate.Visible = False
        Me.txtFoodProgramEffectiveDate.Width = 0.8906655!
        '
        'lblFoodProgramEffectiveDate
        '
        Me.lblFoodProgramEffectiveDate.Height = 0.1666667!
        Me.lblFoodProgramEffectiveDate.HyperLink = Nothing
        Me.lblFoodProgramEffectiveDate.Left = 5.276!
        Me.lblFoodProgramEffectiveDate.Name = "lblFoodProgramEffectiveDate"
        Me.lblFoodProgramEffectiveDate.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblFoodProgramEffectiveDate.Tag = ""
        Me.lblFoodProgramEffectiveDate.Text = "Food Program Effective Date:"
        Me.lblFoodProgramEffectiveDate.Top = 1.073!
        Me.lblFoodProgramEffectiveDate.Visible = False
        Me.lblFoodProgramEffectiveDate.Width = 1.812334!
        '
        'txtFamilyFeeEffectiveDate
        '
        Me.txtFamilyFeeEffectiveDate.DataField = "FamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.Height = 0.1666667!
        Me.txtFamilyFeeEffectiveDate.Left = 7.114668!
        Me.txtFamilyFeeEffectiveDate.Name = "txtFamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.OutputFormat = "M/d/yyyy"
        Me.txtFamilyFeeEffectiveDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: right; ddo-char-set: 1"
        Me.txtFamilyFeeEffectiveDate.Tag = ""
        Me.txtFamilyFeeEffectiveDate.Text = "FamilyFeeEffectiveDate"
        Me.txtFamilyFeeEffectiveDate.Top = 0.7600001!
        Me.txtFamilyFeeEffectiveDate.Visible = False
        Me.txtFamilyFeeEffectiveDate.Width = 0.8906655!
        '
        'lblFamilyFeeEffectiveDate
        '
        Me.lblFamilyFeeEffectiveDate.Height = 0.1666667!
        Me.lblFamilyFeeEffectiveDate.HyperLink = Nothing
        Me.lblFamilyFeeEffectiveDate.Left = 5.911!
        Me.lblFamilyFeeEffectiveDate.Name = "lblFamilyFeeEffectiveDate"
        Me.lblFamilyFeeEffectiveDate.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblFamilyFeeEffectiveDate.Tag = ""
        Me.lblFamilyFeeEffectiveDate.Text = "Fee Effective Date:"
        Me.lblFamilyFeeEffectiveDate.Top = 0.7600002!
        Me.lblFamilyFeeEffectiveDate.Visible = False
        Me.lblFamilyFeeEffectiveDate.Width = 1.177!
        '
        'Label41
        '
        Me.Label41.Height = 0.15625!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.04166717!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Family Member:"
        Me.Label41.Top = 1.937333!
        Me.Label41.Width = 1.463!
        '
        'Line1
        '
        Me.Line1.AnchorBottom = True
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.004999999!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.104!
        Me.Line1.Width = 7.995!
        Me.Line1.X1 = 0.004999999!
        Me.Line1.X2 = 8.0!
        Me.Line1.Y1 = 2.104!
        Me.Line1.Y2 = 2.104!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "SecondaryParent"
        Me.TextBox1.Height = 0.198!
        Me.TextBox1.Left = 1.264!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "SecondaryParent"
        Me.TextBox1.Top = 1.042!
        Me.TextBox1.Width = 3.403!
        '
        'Label5
        '
        Me.Label5.Height = 0.1979167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.046!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Secondary Parent:"
        Me.Label5.Top = 1.042!
        Me.Label5.Width = 1.156!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "IncomeAssessmentDescription"
        Me.TextBox2.Height = 0.2083333!
        Me.TextBox2.Left = 2.354!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "IncomeAssessmentDescription"
        Me.TextBox2.Top = 0.094!
        Me.TextBox2.Width = 2.313!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.042!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "This income assessment applies to:"
        Me.Label2.Top = 0.094!
        Me.Label2.Width = 2.198!
        '
        'txtIncomeAssessment
        '
        Me.txtIncomeAssessment.DataField = "IncomeAssessment"
        Me.txtIncomeAssessment.Height = 0.1979167!
        Me.txtIncomeAssessment.Left = 4.744!
        Me.txtIncomeAssessment.Name = "txtIncomeAssessment"
        Me.txtIncomeAssessment.Style = "background-color: Cyan"
        Me.txtIncomeAssessment.Text = "IncomeAssessment"
        Me.txtIncomeAssessment.Top = 0.09399998!
        Me.txtIncomeAssessment.Visible = False
        Me.txtIncomeAssessment.Width = 1.0!
        '
        'txtFamilyFeeTypeID
        '
        Me.txtFamilyFeeTypeID.DataField = "FamilyFeeTypeID"
        Me.txtFamilyFeeTypeID.Height = 0.1979167!
        Me.txtFamilyFeeTypeID.Left = 5.974!
        Me.txtFamilyFeeTypeID.Name = "txtFamilyFeeTypeID"
        Me.txtFamilyFeeTypeID.Style = "background-color: Cyan"
        Me.txtFamilyFeeTypeID.Text = "FamilyFeeTypeID"
        Me.txtFamilyFeeTypeID.Top = 0.09399998!
        Me.txtFamilyFeeTypeID.Visible = False
        Me.txtFamilyFeeTypeID.Width = 1.0!
        '
        'txtStateMedian
        '
        Me.txtStateMedian.DataField = "StateMedian"
        Me.txtStateMedian.Height = 0.1979167!
        Me.txtStateMedian.Left = 6.99!
        Me.txtStateMedian.Name = "txtStateMedian"
        Me.txtStateMedian.Style = "background-color: Cyan"
        Me.txtStateMedian.Text = "StateMedian"
        Me.txtStateMedian.Top = 0.104!
        Me.txtStateMedian.Visible = False
        Me.txtStateMedian.Width = 1.0!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BackColor = System.Drawing.Color.White
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.shpFoodProgram, Me.shpFamilyFees, Me.Line24, Me.txtIncomeTotal, Me.lblIncomeTotal, Me.txtFoodProgramIncomeTotal, Me.lblFoodProgramIncomeTotal, Me.lblFamilyFees, Me.lblFoodProgram, Me.lblSize, Me.txtSize, Me.lblRank, Me.txtRank, Me.txtPercentile, Me.lblPercentile, Me.txtFullTimeFee, Me.lblFullTimeFee, Me.lblPartTimeFee, Me.txtPartTimeFee, Me.chkWaiveFee, Me.lblFoodProgramSize, Me.txtFoodProgramSize, Me.chkWaiveFoodProgramEligibility, Me.lblFoodProgramEligibility, Me.txtFoodProgramEligibility, Me.txtFamilyFeeSchedule, Me.lblFamilyFeeSchedule, Me.txtFamilyFeeType, Me.lblFamilyFeeType, Me.txtSMI, Me.lblSMI})
        Me.GroupFooter1.Height = 2.646333!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'shpFoodProgram
        '
        Me.shpFoodProgram.Height = 2.25!
        Me.shpFoodProgram.Left = 4.199!
        Me.shpFoodProgram.LineWeight = 0.5!
        Me.shpFoodProgram.Name = "shpFoodProgram"
        Me.shpFoodProgram.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.shpFoodProgram.Top = 0.313!
        Me.shpFoodProgram.Visible = False
        Me.shpFoodProgram.Width = 3.459!
        '
        'shpFamilyFees
        '
        Me.shpFamilyFees.Height = 2.25!
        Me.shpFamilyFees.Left = 0.2440005!
        Me.shpFamilyFees.LineWeight = 0.5!
        Me.shpFamilyFees.Name = "shpFamilyFees"
        Me.shpFamilyFees.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.shpFamilyFees.Top = 0.313!
        Me.shpFamilyFees.Visible = False
        Me.shpFamilyFees.Width = 3.459!
        '
        'Line24
        '
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 0.0!
        Me.Line24.LineWeight = 2.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 0.0!
        Me.Line24.Width = 8.0!
        Me.Line24.X1 = 0.0!
        Me.Line24.X2 = 8.0!
        Me.Line24.Y1 = 0.0!
        Me.Line24.Y2 = 0.0!
        '
        'txtIncomeTotal
        '
        Me.txtIncomeTotal.DataField = "IncomeTotal"
        Me.txtIncomeTotal.Height = 0.1666667!
        Me.txtIncomeTotal.Left = 2.529001!
        Me.txtIncomeTotal.Name = "txtIncomeTotal"
        Me.txtIncomeTotal.OutputFormat = "$#,##0.00"
        Me.txtIncomeTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtIncomeTotal.Tag = ""
        Me.txtIncomeTotal.Text = "IncomeTotal"
        Me.txtIncomeTotal.Top = 0.49!
        Me.txtIncomeTotal.Visible = False
        Me.txtIncomeTotal.Width = 1.041335!
        '
        'lblIncomeTotal
        '
        Me.lblIncomeTotal.Height = 0.1666667!
        Me.lblIncomeTotal.HyperLink = Nothing
        Me.lblIncomeTotal.Left = 0.3200005!
        Me.lblIncomeTotal.Name = "lblIncomeTotal"
        Me.lblIncomeTotal.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblIncomeTotal.Tag = ""
        Me.lblIncomeTotal.Text = "Subsidized Child Care Income Total:"
        Me.lblIncomeTotal.Top = 0.49!
        Me.lblIncomeTotal.Visible = False
        Me.lblIncomeTotal.Width = 2.209!
        '
        'txtFoodProgramIncomeTotal
        '
        Me.txtFoodProgramIncomeTotal.DataField = "FoodProgramIncomeTotal"
        Me.txtFoodProgramIncomeTotal.Height = 0.1666667!
        Me.txtFoodProgramIncomeTotal.Left = 6.024667!
        Me.txtFoodProgramIncomeTotal.Name = "txtFoodProgramIncomeTotal"
        Me.txtFoodProgramIncomeTotal.OutputFormat = "$#,##0.00"
        Me.txtFoodProgramIncomeTotal.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFoodProgramIncomeTotal.Tag = ""
        Me.txtFoodProgramIncomeTotal.Text = "FoodProgramIncomeTotal"
        Me.txtFoodProgramIncomeTotal.Top = 0.5!
        Me.txtFoodProgramIncomeTotal.Visible = False
        Me.txtFoodProgramIncomeTotal.Width = 1.208333!
        '
        'lblFoodProgramIncomeTotal
        '
        Me.lblFoodProgramIncomeTotal.Height = 0.1770833!
        Me.lblFoodProgramIncomeTotal.HyperLink = Nothing
        Me.lblFoodProgramIncomeTotal.Left = 4.275001!
        Me.lblFoodProgramIncomeTotal.Name = "lblFoodProgramIncomeTotal"
        Me.lblFoodProgramIncomeTotal.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: right"
        Me.lblFoodProgramIncomeTotal.Tag = ""
        Me.lblFoodProgramIncomeTotal.Text = "Food Program Income Total:"
        Me.lblFoodProgramIncomeTotal.Top = 0.49!
        Me.lblFoodProgramIncomeTotal.Visible = False
        Me.lblFoodProgramIncomeTotal.Width = 1.75!
        '
        'lblFamilyFees
        '
        Me.lblFamilyFees.Height = 0.1770833!
        Me.lblFamilyFees.HyperLink = Nothing
        Me.lblFamilyFees.Left = 0.3200005!
        Me.lblFamilyFees.Name = "lblFamilyFees"
        Me.lblFamilyFees.Style = "background-color: White; font-weight: bold"
        Me.lblFamilyFees.Text = "Family Fees"
        Me.lblFamilyFees.Top = 0.229!
        Me.lblFamilyFees.Visible = False
        Me.lblFamilyFees.Width = 0.8470001!
        '
        'lblFoodProgram
        '
        Me.lblFoodProgram.Height = 0.1770833!
        Me.lblFoodProgram.HyperLink = Nothing
        Me.lblFoodProgram.Left = 4.275001!
        Me.lblFoodProgram.Name = "lblFoodProgram"
        Me.lblFoodProgram.Style = "background-color: White; font-weight: bold"
        Me.lblFoodProgram.Text = "Food Program" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblFoodProgram.Top = 0.229!
        Me.lblFoodProgram.Visible = False
        Me.lblFoodProgram.Width = 1.001!
        '
        'lblSize
        '
        Me.lblSize.Height = 0.1666667!
        Me.lblSize.HyperLink = Nothing
        Me.lblSize.Left = 0.32!
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblSize.Tag = ""
        Me.lblSize.Text = "Size:"
        Me.lblSize.Top = 0.813!
        Me.lblSize.Visible = False
        Me.lblSize.Width = 0.378!
        '
        'txtSize
        '
        Me.txtSize.DataField = "Size"
        Me.txtSize.Height = 0.1666667!
        Me.txtSize.Left = 0.6980005!
        Me.txtSize.Name = "txtSize"
        Me.txtSize.OutputFormat = ""
        Me.txtSize.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtSize.Tag = ""
        Me.txtSize.Text = "Size"
        Me.txtSize.Top = 0.8130001!
        Me.txtSize.Visible = False
        Me.txtSize.Width = 0.3103347!
        '
        'lblRank
        '
        Me.lblRank.Height = 0.1666667!
        Me.lblRank.HyperLink = Nothing
        Me.lblRank.Left = 1.127!
        Me.lblRank.Name = "lblRank"
        Me.lblRank.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblRank.Tag = ""
        Me.lblRank.Text = "Rank:"
        Me.lblRank.Top = 0.8130001!
        Me.lblRank.Visible = False
        Me.lblRank.Width = 0.378!
        '
        'txtRank
        '
        Me.txtRank.DataField = "Rank"
        Me.txtRank.Height = 0.1666667!
        Me.txtRank.Left = 1.505!
        Me.txtRank.Name = "txtRank"
        Me.txtRank.OutputFormat = ""
        Me.txtRank.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtRank.Tag = ""
        Me.txtRank.Text = "Rank"
        Me.txtRank.Top = 0.8130001!
        Me.txtRank.Visible = False
        Me.txtRank.Width = 0.3103347!
        '
        'txtPercentile
        '
        Me.txtPercentile.DataField = "Percentile"
        Me.txtPercentile.Height = 0.1666667!
        Me.txtPercentile.Left = 2.635!
        Me.txtPercentile.Name = "txtPercentile"
        Me.txtPercentile.OutputFormat = ""
        Me.txtPercentile.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtPercentile.Tag = ""
        Me.txtPercentile.Text = "Percentile"
        Me.txtPercentile.Top = 0.8130001!
        Me.txtPercentile.Visible = False
        Me.txtPercentile.Width = 0.3103347!
        '
        'lblPercentile
        '
        Me.lblPercentile.Height = 0.1666667!
        Me.lblPercentile.HyperLink = Nothing
        Me.lblPercentile.Left = 1.934!
        Me.lblPercentile.Name = "lblPercentile"
        Me.lblPercentile.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblPercentile.Tag = ""
        Me.lblPercentile.Text = "Percentile:"
        Me.lblPercentile.Top = 0.8130001!
        Me.lblPercentile.Visible = False
        Me.lblPercentile.Width = 0.7010002!
        '
        'txtFullTimeFee
        '
        Me.txtFullTimeFee.DataField = "FTFee"
        Me.txtFullTimeFee.Height = 0.1666667!
        Me.txtFullTimeFee.Left = 1.202!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = "$#,##0.00"
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FTFee"
        Me.txtFullTimeFee.Top = 1.145!
        Me.txtFullTimeFee.Visible = False
        Me.txtFullTimeFee.Width = 0.6130002!
        '
        'lblFullTimeFee
        '
        Me.lblFullTimeFee.Height = 0.1666667!
        Me.lblFullTimeFee.HyperLink = Nothing
        Me.lblFullTimeFee.Left = 0.3200005!
        Me.lblFullTimeFee.Name = "lblFullTimeFee"
        Me.lblFullTimeFee.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblFullTimeFee.Tag = ""
        Me.lblFullTimeFee.Text = "Full Time Fee:"
        Me.lblFullTimeFee.Top = 1.145!
        Me.lblFullTimeFee.Visible = False
        Me.lblFullTimeFee.Width = 0.882!
        '
        'lblPartTimeFee
        '
        Me.lblPartTimeFee.Height = 0.1666667!
        Me.lblPartTimeFee.HyperLink = Nothing
        Me.lblPartTimeFee.Left = 1.934!
        Me.lblPartTimeFee.Name = "lblPartTimeFee"
        Me.lblPartTimeFee.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblPartTimeFee.Tag = ""
        Me.lblPartTimeFee.Text = "Part Time Fee:"
        Me.lblPartTimeFee.Top = 1.145!
        Me.lblPartTimeFee.Visible = False
        Me.lblPartTimeFee.Width = 0.9130001!
        '
        'txtPartTimeFee
        '
        Me.txtPartTimeFee.DataField = "PTFee"
        Me.txtPartTimeFee.Height = 0.1666667!
        Me.txtPartTimeFee.Left = 2.847!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = "$#,##0.00"
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PTFee"
        Me.txtPartTimeFee.Top = 1.145!
        Me.txtPartTimeFee.Visible = False
        Me.txtPartTimeFee.Width = 0.6130002!
        '
        'chkWaiveFee
        '
        Me.chkWaiveFee.DataField = "WaiveFee"
        Me.chkWaiveFee.Height = 0.1979167!
        Me.chkWaiveFee.Left = 0.3200004!
        Me.chkWaiveFee.Name = "chkWaiveFee"
        Me.chkWaiveFee.Style = ""
        Me.chkWaiveFee.Text = " Waive fee as of Fee Effective Date"
        Me.chkWaiveFee.Top = 1.458!
        Me.chkWaiveFee.Visible = False
        Me.chkWaiveFee.Width = 3.25!
        '
        'lblFoodProgramSize
        '
        Me.lblFoodProgramSize.Height = 0.1666667!
        Me.lblFoodProgramSize.HyperLink = Nothing
        Me.lblFoodProgramSize.Left = 4.275001!
        Me.lblFoodProgramSize.Name = "lblFoodProgramSize"
        Me.lblFoodProgramSize.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblFoodProgramSize.Tag = ""
        Me.lblFoodProgramSize.Text = "Size:"
        Me.lblFoodProgramSize.Top = 0.8130001!
        Me.lblFoodProgramSize.Visible = False
        Me.lblFoodProgramSize.Width = 0.378!
        '
        'txtFoodProgramSize
        '
        Me.txtFoodProgramSize.DataField = "FoodProgramSize"
        Me.txtFoodProgramSize.Height = 0.1666667!
        Me.txtFoodProgramSize.Left = 4.653!
        Me.txtFoodProgramSize.Name = "txtFoodProgramSize"
        Me.txtFoodProgramSize.OutputFormat = ""
        Me.txtFoodProgramSize.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFoodProgramSize.Tag = ""
        Me.txtFoodProgramSize.Text = "FoodProgramSize"
        Me.txtFoodProgramSize.Top = 0.8130001!
        Me.txtFoodProgramSize.Visible = False
        Me.txtFoodProgramSize.Width = 0.3103347!
        '
        'chkWaiveFoodProgramEligibility
        '
        Me.chkWaiveFoodProgramEligibility.DataField = "WaiveFoodProgramEligibility"
        Me.chkWaiveFoodProgramEligibility.Height = 0.1979167!
        Me.chkWaiveFoodProgramEligibility.Left = 4.275001!
        Me.chkWaiveFoodProgramEligibility.Name = "chkWaiveFoodProgramEligibility"
        Me.chkWaiveFoodProgramEligibility.Style = ""
        Me.chkWaiveFoodProgramEligibility.Text = " Waive eligibility as of Food Program Cert. Date"
        Me.chkWaiveFoodProgramEligibility.Top = 1.145!
        Me.chkWaiveFoodProgramEligibility.Visible = False
        Me.chkWaiveFoodProgramEligibility.Width = 3.25!
        '
        'lblFoodProgramEligibility
        '
        Me.lblFoodProgramEligibility.Height = 0.1666667!
        Me.lblFoodProgramEligibility.HyperLink = Nothing
        Me.lblFoodProgramEligibility.Left = 5.081!
        Me.lblFoodProgramEligibility.Name = "lblFoodProgramEligibility"
        Me.lblFoodProgramEligibility.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblFoodProgramEligibility.Tag = ""
        Me.lblFoodProgramEligibility.Text = "Eligibility:"
        Me.lblFoodProgramEligibility.Top = 0.8130001!
        Me.lblFoodProgramEligibility.Visible = False
        Me.lblFoodProgramEligibility.Width = 0.6629999!
        '
        'txtFoodProgramEligibility
        '
        Me.txtFoodProgramEligibility.DataField = "FoodProgramEligibilityStatus"
        Me.txtFoodProgramEligibility.Height = 0.1666667!
        Me.txtFoodProgramEligibility.Left = 5.744!
        Me.txtFoodProgramEligibility.Name = "txtFoodProgramEligibility"
        Me.txtFoodProgramEligibility.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFoodProgramEligibility.Tag = ""
        Me.txtFoodProgramEligibility.Text = Nothing
        Me.txtFoodProgramEligibility.Top = 0.813!
        Me.txtFoodProgramEligibility.Visible = False
        Me.txtFoodProgramEligibility.Width = 1.001!
        '
        'txtFamilyFeeSchedule
        '
        Me.txtFamilyFeeSchedule.DataField = "FamilyFeeSchedule"
        Me.txtFamilyFeeSchedule.DistinctField = ""
        Me.txtFamilyFeeSchedule.Height = 0.2400001!
        Me.txtFamilyFeeSchedule.Left = 1.678!
        Me.txtFamilyFeeSchedule.Name = "txtFamilyFeeSchedule"
        Me.txtFamilyFeeSchedule.OutputFormat = "$#,##0.00"
        Me.txtFamilyFeeSchedule.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFamilyFeeSchedule.SummaryGroup = ""
        Me.txtFamilyFeeSchedule.Tag = ""
        Me.txtFamilyFeeSchedule.Text = "FamilyFeeSchedule"
        Me.txtFamilyFeeSchedule.Top = 1.719!
        Me.txtFamilyFeeSchedule.Width = 1.892!
        '
        'lblFamilyFeeSchedule
        '
        Me.lblFamilyFeeSchedule.DataField = ""
        Me.lblFamilyFeeSchedule.Height = 0.2400001!
        Me.lblFamilyFeeSchedule.HyperLink = Nothing
        Me.lblFamilyFeeSchedule.Left = 0.3199999!
        Me.lblFamilyFeeSchedule.Name = "lblFamilyFeeSchedule"
        Me.lblFamilyFeeSchedule.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblFamilyFeeSchedule.Tag = ""
        Me.lblFamilyFeeSchedule.Text = "Family Fee Schedule:"
        Me.lblFamilyFeeSchedule.Top = 1.719!
        Me.lblFamilyFeeSchedule.Width = 1.495!
        '
        'txtFamilyFeeType
        '
        Me.txtFamilyFeeType.DataField = "FamilyFeeType"
        Me.txtFamilyFeeType.DistinctField = ""
        Me.txtFamilyFeeType.Height = 0.2400001!
        Me.txtFamilyFeeType.Left = 1.678!
        Me.txtFamilyFeeType.Name = "txtFamilyFeeType"
        Me.txtFamilyFeeType.OutputFormat = ""
        Me.txtFamilyFeeType.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFamilyFeeType.SummaryGroup = ""
        Me.txtFamilyFeeType.Tag = ""
        Me.txtFamilyFeeType.Text = "FamilyFeeType"
        Me.txtFamilyFeeType.Top = 2.001!
        Me.txtFamilyFeeType.Width = 1.892!
        '
        'lblFamilyFeeType
        '
        Me.lblFamilyFeeType.DataField = ""
        Me.lblFamilyFeeType.Height = 0.2400001!
        Me.lblFamilyFeeType.HyperLink = Nothing
        Me.lblFamilyFeeType.Left = 0.32!
        Me.lblFamilyFeeType.Name = "lblFamilyFeeType"
        Me.lblFamilyFeeType.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblFamilyFeeType.Tag = ""
        Me.lblFamilyFeeType.Text = "Family Fee Type:"
        Me.lblFamilyFeeType.Top = 2.001!
        Me.lblFamilyFeeType.Width = 1.495!
        '
        'txtSMI
        '
        Me.txtSMI.DataField = "StateMedian"
        Me.txtSMI.Height = 0.2400001!
        Me.txtSMI.Left = 1.678!
        Me.txtSMI.Name = "txtSMI"
        Me.txtSMI.OutputFormat = ""
        Me.txtSMI.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtSMI.Tag = ""
        Me.txtSMI.Text = "StateMedian"
        Me.txtSMI.Top = 2.281!
        Me.txtSMI.Width = 1.892!
        '
        'lblSMI
        '
        Me.lblSMI.Height = 0.2400001!
        Me.lblSMI.HyperLink = Nothing
        Me.lblSMI.Left = 0.32!
        Me.lblSMI.Name = "lblSMI"
        Me.lblSMI.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblSMI.Tag = ""
        Me.lblSMI.Text = "State Median Income:"
        Me.lblSMI.Top = 2.281!
        Me.lblSMI.Width = 1.495!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BackColor = System.Drawing.Color.White
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text20, Me.Text10, Me.Text23, Me.txtIncomeCalculationMethod, Me.txtCalcTotalAmountDetailSum, Me.txtMaxRowID})
        Me.GroupHeader2.DataField = "FamilyIncomeID"
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader2.Height = 0.2506667!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Text20
        '
        Me.Text20.DataField = "IncomeSource"
        Me.Text20.Height = 0.1666667!
        Me.Text20.Left = 1.557333!
        Me.Text20.Name = "Text20"
        Me.Text20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Text20.Tag = ""
        Me.Text20.Text = "IncomeSource"
        Me.Text20.Top = 0.08400001!
        Me.Text20.Width = 1.546667!
        '
        'Text10
        '
        Me.Text10.DataField = "FamilyMemberName"
        Me.Text10.Height = 0.1666667!
        Me.Text10.Left = 0.02!
        Me.Text10.Name = "Text10"
        Me.Text10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Text10.Tag = ""
        Me.Text10.Text = "FamilyMemberName"
        Me.Text10.Top = 0.08400001!
        Me.Text10.Width = 1.459!
        '
        'Text23
        '
        Me.Text23.DataField = "IncomeAmount"
        Me.Text23.Height = 0.1666667!
        Me.Text23.Left = 7.115!
        Me.Text23.Name = "Text23"
        Me.Text23.OutputFormat = "$#,##0.00"
        Me.Text23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Text23.Tag = ""
        Me.Text23.Text = "IncomeAmount"
        Me.Text23.Top = 0.08400001!
        Me.Text23.Width = 0.875!
        '
        'txtIncomeCalculationMethod
        '
        Me.txtIncomeCalculationMethod.DataField = "IncomeCalculationMethod"
        Me.txtIncomeCalculationMethod.Height = 0.1666667!
        Me.txtIncomeCalculationMethod.Left = 4.069!
        Me.txtIncomeCalculationMethod.Name = "txtIncomeCalculationMethod"
        Me.txtIncomeCalculationMethod.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.txtIncomeCalculationMethod.Tag = ""
        Me.txtIncomeCalculationMethod.Text = "IncomeCalculationMethod"
        Me.txtIncomeCalculationMethod.Top = 0.08400001!
        Me.txtIncomeCalculationMethod.Width = 2.65!
        '
        'txtCalcTotalAmountDetailSum
        '
        Me.txtCalcTotalAmountDetailSum.DataField = "CalcTotalAmount"
        Me.txtCalcTotalAmountDetailSum.Height = 0.1666667!
        Me.txtCalcTotalAmountDetailSum.Left = 6.891!
        Me.txtCalcTotalAmountDetailSum.Name = "txtCalcTotalAmountDetailSum"
        Me.txtCalcTotalAmountDetailSum.OutputFormat = ""
        Me.txtCalcTotalAmountDetailSum.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtCalcTotalAmountDetailSum.SummaryGroup = "GroupHeader2"
        Me.txtCalcTotalAmountDetailSum.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCalcTotalAmountDetailSum.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtCalcTotalAmountDetailSum.Tag = ""
        Me.txtCalcTotalAmountDetailSum.Text = "txtCalcTotalAmountDetailSum"
        Me.txtCalcTotalAmountDetailSum.Top = 0.08399999!
        Me.txtCalcTotalAmountDetailSum.Visible = False
        Me.txtCalcTotalAmountDetailSum.Width = 0.197!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.BackColor = System.Drawing.Color.White
        Me.GroupFooter2.CanGrow = False
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line65})
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Visible = False
        '
        'Line65
        '
        Me.Line65.Height = 0.0!
        Me.Line65.Left = 0.04166667!
        Me.Line65.LineWeight = 0.0!
        Me.Line65.Name = "Line65"
        Me.Line65.Tag = ""
        Me.Line65.Top = 0.1666667!
        Me.Line65.Visible = False
        Me.Line65.Width = 8.916666!
        Me.Line65.X1 = 0.04166667!
        Me.Line65.X2 = 8.958333!
        Me.Line65.Y1 = 0.1666667!
        Me.Line65.Y2 = 0.1666667!
        '
        'txtCalcTotalAmount
        '
        Me.txtCalcTotalAmount.CanGrow = False
        Me.txtCalcTotalAmount.DataField = "=""Amount: "" + [CalcTotalAmountString]"
        Me.txtCalcTotalAmount.DistinctField = ""
        Me.txtCalcTotalAmount.Height = 0.1666667!
        Me.txtCalcTotalAmount.Left = 5.026!
        Me.txtCalcTotalAmount.MultiLine = False
        Me.txtCalcTotalAmount.Name = "txtCalcTotalAmount"
        Me.txtCalcTotalAmount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtCalcTotalAmount.SummaryGroup = ""
        Me.txtCalcTotalAmount.Tag = ""
        Me.txtCalcTotalAmount.Text = "=""Amount: "" + [CalcTotalAmountString]"
        Me.txtCalcTotalAmount.Top = 0.083!
        Me.txtCalcTotalAmount.Width = 1.214!
        '
        'IncomeCalculationSheetReport
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Y:\Documents\CARE\CARE\CAREReports.md" &
    "b"
        OleDBDataSource1.SQL = "Select * from [qrptIncomeCalculationSheet_carenet]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblPageHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcTotalHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcTotalAmountDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxRowID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label763, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodProgramEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFoodProgramEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFeeEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeAssessment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeTypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStateMedian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIncomeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodProgramIncomeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFoodProgramIncomeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFoodProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPercentile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPercentile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWaiveFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFoodProgramSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodProgramSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWaiveFoodProgramEligibility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFoodProgramEligibility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodProgramEligibility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFeeSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFeeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyFeeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSMI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeCalculationMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcTotalAmountDetailSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcTotalAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents lblPageHeader As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label763 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFoodProgramEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblFoodProgramEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFamilyFeeEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblFamilyFeeEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtIncomeTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblIncomeTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFoodProgramIncomeTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblFoodProgramIncomeTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Text20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents txtIncomeCalculationMethod As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line65 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtMaxRowID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents shpFoodProgram As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents shpFamilyFees As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lblFamilyFees As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblFoodProgram As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSize As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSize As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblRank As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRank As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPercentile As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblPercentile As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFullTimeFee As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPartTimeFee As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkWaiveFee As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents lblFoodProgramSize As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFoodProgramSize As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkWaiveFoodProgramEligibility As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents lblFoodProgramEligibility As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFoodProgramEligibility As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtIncomeAssessment As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCalcTotalHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text46 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text47 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyFeeSchedule As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFamilyFeeSchedule As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtCalcTotalAmountDetailSum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCalcTotalAmountDetail As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyFeeType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFamilyFeeType As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSMI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblSMI As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamilyFeeTypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtStateMedian As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCalcTotalAmount As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
