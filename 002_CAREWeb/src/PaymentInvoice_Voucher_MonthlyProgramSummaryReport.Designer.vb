<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PaymentInvoice_Voucher_MonthlyProgramSummaryReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Microsoft Visual Basic .NET Component Designer
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the Microsoft Visual Basic .NET Component Designer
    'It can be modified using GrapeCity.ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentInvoice_Voucher_MonthlyProgramSummaryReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtVoucherMonthYear = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtTechnician = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubtotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFees = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.txtPageNumber = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ProgramIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ProgramIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtFamilyCount_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildCount_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotal_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFees_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSubtotal_PaymentSource = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProgramName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.VoucherMonthYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.VoucherMonthYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SpecialistIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SpecialistIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucherMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTechnician, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyCount_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCount_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFees_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal_PaymentSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
        Me.PageHeader.Height = 0.3750001!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2829999!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 18pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.Label1.Text = "MONTHLY PROGRAM SUMMARY REPORT"
        Me.Label1.Top = 0!
        Me.Label1.Width = 7.5!
        '
        'txtVoucherMonthYear
        '
        Me.txtVoucherMonthYear.DataField = "VoucherMonthYear"
        Me.txtVoucherMonthYear.Height = 0.263!
        Me.txtVoucherMonthYear.Left = 3.74!
        Me.txtVoucherMonthYear.Name = "txtVoucherMonthYear"
        Me.txtVoucherMonthYear.Style = "font-size: 12pt; font-weight: bold"
        Me.txtVoucherMonthYear.Text = "VoucherMonthYear"
        Me.txtVoucherMonthYear.Top = 0!
        Me.txtVoucherMonthYear.Width = 2.28!
        '
        'Label5
        '
        Me.Label5.Height = 0.263!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.437!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 12pt; font-weight: bold"
        Me.Label5.Text = "MONTH OF:"
        Me.Label5.Top = 0!
        Me.Label5.Width = 1.303!
        '
        'Detail
        '
        Me.Detail.Height = 0!
        Me.Detail.Name = "Detail"
        '
        'txtTechnician
        '
        Me.txtTechnician.DataField = "Technician"
        Me.txtTechnician.Height = 0.2!
        Me.txtTechnician.Left = 2.052!
        Me.txtTechnician.Name = "txtTechnician"
        Me.txtTechnician.Style = "text-align: center"
        Me.txtTechnician.Text = "Technician"
        Me.txtTechnician.Top = 0!
        Me.txtTechnician.Width = 0.7710001!
        '
        'txtSubtotal
        '
        Me.txtSubtotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtSubtotal.DataField = "Subtotal"
        Me.txtSubtotal.Height = 0.2!
        Me.txtSubtotal.Left = 2.999999!
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.OutputFormat = resources.GetString("txtSubtotal.OutputFormat")
        Me.txtSubtotal.Style = "text-align: right"
        Me.txtSubtotal.Text = "Subtotal"
        Me.txtSubtotal.Top = 0!
        Me.txtSubtotal.Width = 1.151!
        '
        'txtFees
        '
        Me.txtFees.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFees.DataField = "Fees"
        Me.txtFees.Height = 0.2!
        Me.txtFees.Left = 4.150999!
        Me.txtFees.Name = "txtFees"
        Me.txtFees.OutputFormat = resources.GetString("txtFees.OutputFormat")
        Me.txtFees.Style = "text-align: right"
        Me.txtFees.Text = "Fees"
        Me.txtFees.Top = 0!
        Me.txtFees.Width = 0.8690007!
        '
        'txtTotal
        '
        Me.txtTotal.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotal.DataField = "Total"
        Me.txtTotal.Height = 0.2!
        Me.txtTotal.Left = 5.484999!
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.OutputFormat = resources.GetString("txtTotal.OutputFormat")
        Me.txtTotal.Style = "text-align: right"
        Me.txtTotal.Text = "Total"
        Me.txtTotal.Top = 1.192093E-07!
        Me.txtTotal.Width = 0.8650002!
        '
        'txtChildCount
        '
        Me.txtChildCount.DataField = "ChildCount"
        Me.txtChildCount.Height = 0.2!
        Me.txtChildCount.Left = 6.506!
        Me.txtChildCount.Name = "txtChildCount"
        Me.txtChildCount.Style = "text-align: right"
        Me.txtChildCount.Text = "ChildCount"
        Me.txtChildCount.Top = 0!
        Me.txtChildCount.Width = 0.6669998!
        '
        'txtFamilyCount
        '
        Me.txtFamilyCount.DataField = "FamilyCount"
        Me.txtFamilyCount.Height = 0.2!
        Me.txtFamilyCount.Left = 7.249999!
        Me.txtFamilyCount.Name = "txtFamilyCount"
        Me.txtFamilyCount.Style = "text-align: right"
        Me.txtFamilyCount.Text = "FamilyCount"
        Me.txtFamilyCount.Top = 0!
        Me.txtFamilyCount.Width = 0.6669998!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.txtPageNumber})
        Me.PageFooter.Height = 0.2083333!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.1979167!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-style: italic; font-weight: bold"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 3.24!
        '
        'txtPageNumber
        '
        Me.txtPageNumber.FormatString = "Page {PageNumber} of {PageCount}"
        Me.txtPageNumber.Height = 0.2!
        Me.txtPageNumber.Left = 4.426!
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.Style = "font-SSAMonthlyChildCare: : : : : : : : : : : : : : : : : : : Times New Roman; c" &
    "olor: Black; font-size: 10pt; font-style: italic; font-weight: bold; text-align:" &
    " right; ddo-char-set: 1"
        Me.txtPageNumber.Top = 0!
        Me.txtPageNumber.Width = 3.563!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.357!
        Me.Line2.Width = 8.052!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 8.052!
        Me.Line2.Y1 = 0.357!
        Me.Line2.Y2 = 0.357!
        '
        'ProgramIDHeader
        '
        Me.ProgramIDHeader.DataField = "ProgramID"
        Me.ProgramIDHeader.Height = 0!
        Me.ProgramIDHeader.Name = "ProgramIDHeader"
        '
        'Shape1
        '
        Me.Shape1.Height = 0.826!
        Me.Shape1.Left = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.412!
        Me.Shape1.Width = 8.052!
        '
        'Label3
        '
        Me.Label3.Height = 0.283!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.167!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 12pt; font-weight: bold"
        Me.Label3.Text = "PROGRAM"
        Me.Label3.Top = 0.6670001!
        Me.Label3.Width = 1.666!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.052!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label2.Text = "Tech #"
        Me.Label2.Top = 0.6670001!
        Me.Label2.Width = 0.771!
        '
        'Label16
        '
        Me.Label16.Height = 0.2!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.151!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label16.Text = "Sub-Total"
        Me.Label16.Top = 0.8959999!
        Me.Label16.Width = 1.0!
        '
        'Label17
        '
        Me.Label17.Height = 0.429!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.426!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label17.Text = "Less" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fee"
        Me.Label17.Top = 0.6670001!
        Me.Label17.Width = 0.5939999!
        '
        'Label18
        '
        Me.Label18.Height = 0.2!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.35!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label18.Text = "TOTAL"
        Me.Label18.Top = 0.896!
        Me.Label18.Width = 1.0!
        '
        'Label19
        '
        Me.Label19.Height = 0.2!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 6.506!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label19.Text = "CHILD"
        Me.Label19.Top = 0.8959999!
        Me.Label19.Width = 0.6670003!
        '
        'Label20
        '
        Me.Label20.Height = 0.2!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 7.312!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.Label20.Text = "FAM"
        Me.Label20.Top = 0.8959999!
        Me.Label20.Width = 0.605!
        '
        'ProgramIDFooter
        '
        Me.ProgramIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyCount_PaymentSource, Me.txtChildCount_PaymentSource, Me.txtTotal_PaymentSource, Me.txtFees_PaymentSource, Me.txtSubtotal_PaymentSource, Me.txtProgramName, Me.Line2})
        Me.ProgramIDFooter.Height = 0.40925!
        Me.ProgramIDFooter.Name = "ProgramIDFooter"
        '
        'txtFamilyCount_PaymentSource
        '
        Me.txtFamilyCount_PaymentSource.DataField = "FamilyCount"
        Me.txtFamilyCount_PaymentSource.Height = 0.2!
        Me.txtFamilyCount_PaymentSource.Left = 7.25!
        Me.txtFamilyCount_PaymentSource.Name = "txtFamilyCount_PaymentSource"
        Me.txtFamilyCount_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtFamilyCount_PaymentSource.SummaryGroup = "ProgramIDHeader"
        Me.txtFamilyCount_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFamilyCount_PaymentSource.Text = "FamilyCount"
        Me.txtFamilyCount_PaymentSource.Top = 0.104!
        Me.txtFamilyCount_PaymentSource.Width = 0.6669998!
        '
        'txtChildCount_PaymentSource
        '
        Me.txtChildCount_PaymentSource.DataField = "ChildCount"
        Me.txtChildCount_PaymentSource.Height = 0.2!
        Me.txtChildCount_PaymentSource.Left = 6.506001!
        Me.txtChildCount_PaymentSource.Name = "txtChildCount_PaymentSource"
        Me.txtChildCount_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtChildCount_PaymentSource.SummaryGroup = "ProgramIDHeader"
        Me.txtChildCount_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtChildCount_PaymentSource.Text = "ChildCount"
        Me.txtChildCount_PaymentSource.Top = 0.104!
        Me.txtChildCount_PaymentSource.Width = 0.6669998!
        '
        'txtTotal_PaymentSource
        '
        Me.txtTotal_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotal_PaymentSource.DataField = "Total"
        Me.txtTotal_PaymentSource.Height = 0.2!
        Me.txtTotal_PaymentSource.Left = 5.199!
        Me.txtTotal_PaymentSource.Name = "txtTotal_PaymentSource"
        Me.txtTotal_PaymentSource.OutputFormat = resources.GetString("txtTotal_PaymentSource.OutputFormat")
        Me.txtTotal_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtTotal_PaymentSource.SummaryGroup = "ProgramIDHeader"
        Me.txtTotal_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtTotal_PaymentSource.Text = "Total"
        Me.txtTotal_PaymentSource.Top = 0.1040001!
        Me.txtTotal_PaymentSource.Width = 1.151!
        '
        'txtFees_PaymentSource
        '
        Me.txtFees_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFees_PaymentSource.DataField = "Fees"
        Me.txtFees_PaymentSource.Height = 0.2!
        Me.txtFees_PaymentSource.Left = 4.151!
        Me.txtFees_PaymentSource.Name = "txtFees_PaymentSource"
        Me.txtFees_PaymentSource.OutputFormat = resources.GetString("txtFees_PaymentSource.OutputFormat")
        Me.txtFees_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtFees_PaymentSource.SummaryGroup = "ProgramIDHeader"
        Me.txtFees_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtFees_PaymentSource.Text = "Fees"
        Me.txtFees_PaymentSource.Top = 0.104!
        Me.txtFees_PaymentSource.Width = 0.8690004!
        '
        'txtSubtotal_PaymentSource
        '
        Me.txtSubtotal_PaymentSource.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtSubtotal_PaymentSource.DataField = "Subtotal"
        Me.txtSubtotal_PaymentSource.Height = 0.2!
        Me.txtSubtotal_PaymentSource.Left = 3.0!
        Me.txtSubtotal_PaymentSource.Name = "txtSubtotal_PaymentSource"
        Me.txtSubtotal_PaymentSource.OutputFormat = resources.GetString("txtSubtotal_PaymentSource.OutputFormat")
        Me.txtSubtotal_PaymentSource.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.txtSubtotal_PaymentSource.SummaryGroup = "ProgramIDHeader"
        Me.txtSubtotal_PaymentSource.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtSubtotal_PaymentSource.Text = "Subtotal"
        Me.txtSubtotal_PaymentSource.Top = 0.104!
        Me.txtSubtotal_PaymentSource.Width = 1.151!
        '
        'txtProgramName
        '
        Me.txtProgramName.DataField = "ProgramName"
        Me.txtProgramName.Height = 0.2!
        Me.txtProgramName.Left = 0!
        Me.txtProgramName.Name = "txtProgramName"
        Me.txtProgramName.Style = "font-size: 12pt; font-weight: bold; text-align: left"
        Me.txtProgramName.Text = "ProgramName"
        Me.txtProgramName.Top = 0.104!
        Me.txtProgramName.Width = 3.0!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.374!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0!
        Me.Shape3.Width = 8.052!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ChildCount"
        Me.TextBox1.DistinctField = "ChildCount"
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 6.506001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox1.SummaryGroup = "VoucherMonthYearHeader"
        Me.TextBox1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Text = "ChildCount"
        Me.TextBox1.Top = 0.062!
        Me.TextBox1.Width = 0.6669998!
        '
        'TextBox2
        '
        Me.TextBox2.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox2.DataField = "Total"
        Me.TextBox2.DistinctField = "Total"
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 5.199!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox2.SummaryGroup = "VoucherMonthYearHeader"
        Me.TextBox2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Text = "Total"
        Me.TextBox2.Top = 0.06200012!
        Me.TextBox2.Width = 1.151!
        '
        'TextBox3
        '
        Me.TextBox3.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox3.DataField = "Fees"
        Me.TextBox3.DistinctField = "Fees"
        Me.TextBox3.Height = 0.2!
        Me.TextBox3.Left = 4.151!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox3.SummaryGroup = "VoucherMonthYearHeader"
        Me.TextBox3.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Text = "Fees"
        Me.TextBox3.Top = 0.062!
        Me.TextBox3.Width = 0.8690007!
        '
        'TextBox4
        '
        Me.TextBox4.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox4.DataField = "Subtotal"
        Me.TextBox4.DistinctField = "Subtotal"
        Me.TextBox4.Height = 0.2!
        Me.TextBox4.Left = 3.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox4.SummaryGroup = "VoucherMonthYearHeader"
        Me.TextBox4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox4.Text = "Subtotal"
        Me.TextBox4.Top = 0.062!
        Me.TextBox4.Width = 1.151!
        '
        'Label4
        '
        Me.Label4.Height = 0.221!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.1670001!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 12pt; font-weight: bold"
        Me.Label4.Text = "TOTALS"
        Me.Label4.Top = 0.062!
        Me.Label4.Width = 1.666!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "FamilyCount"
        Me.TextBox5.DistinctField = "FamilyCount"
        Me.TextBox5.Height = 0.2!
        Me.TextBox5.Left = 7.25!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-size: 12pt; font-weight: bold; text-align: right"
        Me.TextBox5.SummaryGroup = "VoucherMonthYearHeader"
        Me.TextBox5.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox5.Text = "FamilyCount"
        Me.TextBox5.Top = 0.062!
        Me.TextBox5.Width = 0.6669998!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'VoucherMonthYearHeader
        '
        Me.VoucherMonthYearHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtVoucherMonthYear, Me.Label5, Me.Shape1, Me.Label3, Me.Label2, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20})
        Me.VoucherMonthYearHeader.DataField = "VoucherMonthYear"
        Me.VoucherMonthYearHeader.Height = 1.248667!
        Me.VoucherMonthYearHeader.Name = "VoucherMonthYearHeader"
        '
        'VoucherMonthYearFooter
        '
        Me.VoucherMonthYearFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.Label4, Me.TextBox5})
        Me.VoucherMonthYearFooter.Height = 0.4260834!
        Me.VoucherMonthYearFooter.Name = "VoucherMonthYearFooter"
        Me.VoucherMonthYearFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'SpecialistIDHeader
        '
        Me.SpecialistIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTechnician, Me.txtSubtotal, Me.txtFees, Me.txtTotal, Me.txtChildCount, Me.txtFamilyCount})
        Me.SpecialistIDHeader.DataField = "Technician"
        Me.SpecialistIDHeader.Height = 0.2171667!
        Me.SpecialistIDHeader.Name = "SpecialistIDHeader"
        '
        'SpecialistIDFooter
        '
        Me.SpecialistIDFooter.Height = 0!
        Me.SpecialistIDFooter.Name = "SpecialistIDFooter"
        '
        'PaymentInvoice_Voucher_MonthlyProgramSummaryReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.135!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.VoucherMonthYearHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.SpecialistIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.SpecialistIDFooter)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.VoucherMonthYearFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucherMonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTechnician, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyCount_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCount_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFees_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal_PaymentSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ProgramIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProgramIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtVoucherMonthYear As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTechnician As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubtotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFees As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtChildCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtChildCount_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtTotal_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFees_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSubtotal_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPageNumber As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents VoucherMonthYearHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents VoucherMonthYearFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtFamilyCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyCount_PaymentSource As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SpecialistIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SpecialistIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
