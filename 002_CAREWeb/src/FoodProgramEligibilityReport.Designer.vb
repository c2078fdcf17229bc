<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FoodProgramEligibilityReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FoodProgramEligibilityReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDateRange = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line81 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line82 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEligibilityStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEthnicity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEnrolledDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBeginDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDropDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Indian = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Asian = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Black = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Hawaiian = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Caucasian = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DetailHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DetailFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.EligibilityStatusHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.EligibilityStatusFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportTotalHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ReportTotalFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEligibilityStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEthnicity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnrolledDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBeginDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDropDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Indian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Asian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Black, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hawaiian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Caucasian, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label36, Me.txtDateRange, Me.Line81, Me.Line82})
        Me.PageHeader.Height = 0.5!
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
        Me.Label36.Text = "Food Program Eligibility Report"
        Me.Label36.Top = 0.0!
        Me.Label36.Width = 7.875!
        '
        'txtDateRange
        '
        Me.txtDateRange.DataField = "DateRange"
        Me.txtDateRange.Height = 0.1666667!
        Me.txtDateRange.Left = 0.04166667!
        Me.txtDateRange.Name = "txtDateRange"
        Me.txtDateRange.Style = "color: Black; font-weight: bold; text-align: center"
        Me.txtDateRange.Tag = ""
        Me.txtDateRange.Text = "=[Forms]![frptFoodProgramEligibility]![txtStartDate] & "" - "" & [Forms]![frptFoodP" & _
    "rogramEligibility]![txtStopDate]"
        Me.txtDateRange.Top = 0.2083333!
        Me.txtDateRange.Width = 7.875!
        '
        'Line81
        '
        Me.Line81.Height = 0.0!
        Me.Line81.Left = 0.04166667!
        Me.Line81.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line81.LineWeight = 2.0!
        Me.Line81.Name = "Line81"
        Me.Line81.Tag = ""
        Me.Line81.Top = 0.4166667!
        Me.Line81.Width = 7.875!
        Me.Line81.X1 = 0.04166667!
        Me.Line81.X2 = 7.916667!
        Me.Line81.Y1 = 0.4166667!
        Me.Line81.Y2 = 0.4166667!
        '
        'Line82
        '
        Me.Line82.Height = 0.0!
        Me.Line82.Left = 0.04166667!
        Me.Line82.LineColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Line82.LineWeight = 2.0!
        Me.Line82.Name = "Line82"
        Me.Line82.Tag = ""
        Me.Line82.Top = 0.4583333!
        Me.Line82.Width = 7.875!
        Me.Line82.X1 = 0.04166667!
        Me.Line82.X2 = 7.916667!
        Me.Line82.Y1 = 0.4583333!
        Me.Line82.Y2 = 0.4583333!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.txtEligibilityStatus, Me.txtEthnicity, Me.txtEnrolledDate, Me.txtBeginDate, Me.txtDropDate, Me.Indian, Me.Asian, Me.Black, Me.Hawaiian, Me.Caucasian})
        Me.Detail.Height = 0.2083333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.2083333!
        Me.txtChildName.Left = 0.04166667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" & _
    "ite-space: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=FixName([FirstName],[LastName],[Forms]![frptFoodProgramEligibility]![cmbSortChil" & _
    "d])"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 3.375!
        '
        'txtEligibilityStatus
        '
        Me.txtEligibilityStatus.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEligibilityStatus.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEligibilityStatus.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEligibilityStatus.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEligibilityStatus.DataField = "EligibilityStatusDisplay"
        Me.txtEligibilityStatus.Height = 0.2083333!
        Me.txtEligibilityStatus.Left = 3.416667!
        Me.txtEligibilityStatus.Name = "txtEligibilityStatus"
        Me.txtEligibilityStatus.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtEligibilityStatus.Tag = ""
        Me.txtEligibilityStatus.Text = "=Left([EligibilityStatus],1)"
        Me.txtEligibilityStatus.Top = 0.0!
        Me.txtEligibilityStatus.Width = 0.7916667!
        '
        'txtEthnicity
        '
        Me.txtEthnicity.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEthnicity.Height = 0.2083333!
        Me.txtEthnicity.Left = 4.208333!
        Me.txtEthnicity.Name = "txtEthnicity"
        Me.txtEthnicity.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtEthnicity.Tag = ""
        Me.txtEthnicity.Text = Nothing
        Me.txtEthnicity.Top = 0.0!
        Me.txtEthnicity.Width = 1.541667!
        '
        'txtEnrolledDate
        '
        Me.txtEnrolledDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEnrolledDate.DataField = "FirstServedDate"
        Me.txtEnrolledDate.Height = 0.2083333!
        Me.txtEnrolledDate.Left = 5.75!
        Me.txtEnrolledDate.Name = "txtEnrolledDate"
        Me.txtEnrolledDate.OutputFormat = resources.GetString("txtEnrolledDate.OutputFormat")
        Me.txtEnrolledDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtEnrolledDate.Tag = ""
        Me.txtEnrolledDate.Text = "FirstServedDate"
        Me.txtEnrolledDate.Top = 0.0!
        Me.txtEnrolledDate.Width = 0.7083333!
        '
        'txtBeginDate
        '
        Me.txtBeginDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBeginDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBeginDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBeginDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtBeginDate.DataField = "BeginDate"
        Me.txtBeginDate.Height = 0.2083333!
        Me.txtBeginDate.Left = 6.458333!
        Me.txtBeginDate.Name = "txtBeginDate"
        Me.txtBeginDate.OutputFormat = resources.GetString("txtBeginDate.OutputFormat")
        Me.txtBeginDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtBeginDate.Tag = ""
        Me.txtBeginDate.Text = "BeginDate"
        Me.txtBeginDate.Top = 0.0!
        Me.txtBeginDate.Width = 0.75!
        '
        'txtDropDate
        '
        Me.txtDropDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDropDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDropDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDropDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDropDate.DataField = "EndDate"
        Me.txtDropDate.Height = 0.2083333!
        Me.txtDropDate.Left = 7.208333!
        Me.txtDropDate.Name = "txtDropDate"
        Me.txtDropDate.OutputFormat = resources.GetString("txtDropDate.OutputFormat")
        Me.txtDropDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: center"
        Me.txtDropDate.Tag = ""
        Me.txtDropDate.Text = "EndDate"
        Me.txtDropDate.Top = 0.0!
        Me.txtDropDate.Width = 0.7083333!
        '
        'Indian
        '
        Me.Indian.DataField = "Indian"
        Me.Indian.Height = 0.1666667!
        Me.Indian.Left = 0.4479167!
        Me.Indian.Name = "Indian"
        Me.Indian.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: left"
        Me.Indian.Tag = ""
        Me.Indian.Text = "Indian"
        Me.Indian.Top = 0.0!
        Me.Indian.Visible = False
        Me.Indian.Width = 0.125!
        '
        'Asian
        '
        Me.Asian.DataField = "Asian"
        Me.Asian.Height = 0.1666667!
        Me.Asian.Left = 1.0!
        Me.Asian.Name = "Asian"
        Me.Asian.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: left"
        Me.Asian.Tag = ""
        Me.Asian.Text = "Asian"
        Me.Asian.Top = 0.01041667!
        Me.Asian.Visible = False
        Me.Asian.Width = 0.1666667!
        '
        'Black
        '
        Me.Black.DataField = "Black"
        Me.Black.Height = 0.1666667!
        Me.Black.Left = 1.260417!
        Me.Black.Name = "Black"
        Me.Black.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: left"
        Me.Black.Tag = ""
        Me.Black.Text = "Black"
        Me.Black.Top = 0.0!
        Me.Black.Visible = False
        Me.Black.Width = 0.125!
        '
        'Hawaiian
        '
        Me.Hawaiian.DataField = "Hawaiian"
        Me.Hawaiian.Height = 0.1666667!
        Me.Hawaiian.Left = 1.46875!
        Me.Hawaiian.Name = "Hawaiian"
        Me.Hawaiian.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: left"
        Me.Hawaiian.Tag = ""
        Me.Hawaiian.Text = "Hawaiian"
        Me.Hawaiian.Top = 0.0!
        Me.Hawaiian.Visible = False
        Me.Hawaiian.Width = 0.125!
        '
        'Caucasian
        '
        Me.Caucasian.DataField = "Caucasian"
        Me.Caucasian.Height = 0.1666667!
        Me.Caucasian.Left = 1.6875!
        Me.Caucasian.Name = "Caucasian"
        Me.Caucasian.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: left"
        Me.Caucasian.Tag = ""
        Me.Caucasian.Text = "Caucasian"
        Me.Caucasian.Top = 0.0!
        Me.Caucasian.Visible = False
        Me.Caucasian.Width = 0.125!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo2, Me.ReportInfo1, Me.Line32})
        Me.PageFooter.Height = 0.2083333!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.792!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " & _
    "font-weight: normal; text-align: right"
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
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " & _
    "font-weight: normal"
        Me.ReportInfo1.Top = 0.0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.04166667!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 7.916667!
        Me.Line32.X1 = 0.04166667!
        Me.Line32.X2 = 7.958333!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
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
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1})
        Me.ProviderIDHeader.KeepTogether = True
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderName"
        Me.TextBox1.Height = 0.25!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: bold; text-a" & _
    "lign: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderName"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 7.875!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.TextBox2, Me.TextBox3})
        Me.ProviderIDFooter.Height = 0.2917!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Black
        Me.Shape1.Height = 0.2083!
        Me.Shape1.Left = 3.44!
        Me.Shape1.LineWeight = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.07!
        Me.Shape1.Width = 0.75!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "=""Total for "" + [ProviderName]"
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 0.0417!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" & _
    "align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "=""Total for "" & [ProviderName]"
        Me.TextBox2.Top = 0.0417!
        Me.TextBox2.Width = 3.333!
        '
        'TextBox3
        '
        Me.TextBox3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox3.DataField = "ChildID"
        Me.TextBox3.Height = 0.2083!
        Me.TextBox3.Left = 3.4583!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-a" & _
    "lign: center"
        Me.TextBox3.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox3.SummaryGroup = "ProviderIDHeader"
        Me.TextBox3.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "=Count(*)"
        Me.TextBox3.Top = 0.0417!
        Me.TextBox3.Width = 0.75!
        '
        'DetailHeader
        '
        Me.DetailHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9})
        Me.DetailHeader.Height = 0.5833!
        Me.DetailHeader.Name = "DetailHeader"
        '
        'TextBox4
        '
        Me.TextBox4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox4.Height = 0.375!
        Me.TextBox4.Left = 0.0417!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = ChrW(13) & ChrW(10) & "Child Name"
        Me.TextBox4.Top = 0.2083!
        Me.TextBox4.Width = 3.375!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Height = 0.375!
        Me.TextBox5.Left = 3.4167!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Eligibility Status"
        Me.TextBox5.Top = 0.2083!
        Me.TextBox5.Width = 0.7917!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Height = 0.375!
        Me.TextBox6.Left = 4.2083!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = ChrW(13) & ChrW(10) & "Race"
        Me.TextBox6.Top = 0.2083!
        Me.TextBox6.Width = 1.5417!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Height = 0.375!
        Me.TextBox7.Left = 5.75!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "Enrolled Date"
        Me.TextBox7.Top = 0.2083!
        Me.TextBox7.Width = 0.7083!
        '
        'TextBox8
        '
        Me.TextBox8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox8.Height = 0.375!
        Me.TextBox8.Left = 6.4583!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Eligibility Date"
        Me.TextBox8.Top = 0.2083!
        Me.TextBox8.Width = 0.75!
        '
        'TextBox9
        '
        Me.TextBox9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox9.Height = 0.375!
        Me.TextBox9.Left = 7.2083!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "Drop" & ChrW(13) & ChrW(10) & "Date"
        Me.TextBox9.Top = 0.2083!
        Me.TextBox9.Width = 0.7083!
        '
        'DetailFooter
        '
        Me.DetailFooter.Height = 0.0!
        Me.DetailFooter.Name = "DetailFooter"
        Me.DetailFooter.Visible = False
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'EligibilityStatusHeader
        '
        Me.EligibilityStatusHeader.DataField = "EligibilityStatus"
        Me.EligibilityStatusHeader.Height = 0.0!
        Me.EligibilityStatusHeader.Name = "EligibilityStatusHeader"
        '
        'EligibilityStatusFooter
        '
        Me.EligibilityStatusFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape2, Me.TextBox10, Me.TextBox11})
        Me.EligibilityStatusFooter.Height = 0.3336!
        Me.EligibilityStatusFooter.Name = "EligibilityStatusFooter"
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape2.Height = 0.2083!
        Me.Shape2.Left = 3.44!
        Me.Shape2.LineWeight = 0.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Top = 0.07!
        Me.Shape2.Width = 0.75!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "=""Total "" + EligibilityStatus + "" Meals"""
        Me.TextBox10.Height = 0.2083!
        Me.TextBox10.Left = 0.042!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" & _
    "align: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "=""Total "" + EligibilityStatus + "" Meals"""
        Me.TextBox10.Top = 0.042!
        Me.TextBox10.Width = 3.333!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.DataField = "ChildID"
        Me.TextBox11.Height = 0.2083!
        Me.TextBox11.Left = 3.4586!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-a" & _
    "lign: center"
        Me.TextBox11.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox11.SummaryGroup = "EligibilityStatusHeader"
        Me.TextBox11.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox11.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "=Count(*)"
        Me.TextBox11.Top = 0.042!
        Me.TextBox11.Width = 0.75!
        '
        'ReportTotalHeader
        '
        Me.ReportTotalHeader.Height = 0.0!
        Me.ReportTotalHeader.Name = "ReportTotalHeader"
        '
        'ReportTotalFooter
        '
        Me.ReportTotalFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape3, Me.TextBox12, Me.TextBox13})
        Me.ReportTotalFooter.Height = 0.3336!
        Me.ReportTotalFooter.Name = "ReportTotalFooter"
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape3.Height = 0.2083!
        Me.Shape3.Left = 3.44!
        Me.Shape3.LineWeight = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Top = 0.07!
        Me.Shape3.Width = 0.75!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.2083!
        Me.TextBox12.Left = 0.042!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" & _
    "align: left"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "Report Total"
        Me.TextBox12.Top = 0.042!
        Me.TextBox12.Width = 3.333!
        '
        'TextBox13
        '
        Me.TextBox13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox13.DataField = "ChildID"
        Me.TextBox13.Height = 0.2083!
        Me.TextBox13.Left = 3.4586!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-a" & _
    "lign: center"
        Me.TextBox13.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox13.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "=Count(*)"
        Me.TextBox13.Top = 0.042!
        Me.TextBox13.Width = 0.75!
        '
        'FoodProgramEligibilityReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERepor" & _
    "ts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFoodProgramEligibility]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.55!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.9583!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ReportTotalHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.EligibilityStatusHeader)
        Me.Sections.Add(Me.DetailHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.DetailFooter)
        Me.Sections.Add(Me.EligibilityStatusFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.ReportTotalFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" & _
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEligibilityStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnrolledDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBeginDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDropDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Indian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Asian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Black, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hawaiian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Caucasian, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEligibilityStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEthnicity As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtEnrolledDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtBeginDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDropDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Indian As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Asian As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Black As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Hawaiian As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Caucasian As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtDateRange As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line81 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line82 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ProviderIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ProviderIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents DetailHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents DetailFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ProviderNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ProviderNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents EligibilityStatusHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents EligibilityStatusFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportTotalHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ReportTotalFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
