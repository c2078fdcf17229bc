<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class SetupRateBookReport
	Inherits GrapeCity.ActiveReports.SectionReport

	'required by the Designer
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

	Public Sub New()
		InitializeComponent()
	End Sub

	Protected Overrides Sub Dispose(disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: This procedure is required by the Designer
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim DataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupRateBookReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFromAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtToAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPTRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRateBookName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateBookID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtRateBookDetailID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDescription = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSiblingDiscount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAfterHours = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWeekend = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialNeeds = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPTRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateBookName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateBookID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateBookDetailID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSiblingDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAfterHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeekend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialNeeds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line7, Me.Line8, Me.Label10})
        Me.PageHeader.Height = 0.4166667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.04166667!
        Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.3333333!
        Me.Line7.Width = 7.915973!
        Me.Line7.X1 = 0.04166667!
        Me.Line7.X2 = 7.957639!
        Me.Line7.Y1 = 0.3333333!
        Me.Line7.Y2 = 0.3333333!
        '
        'Line8
        '
        Me.Line8.Height = 0!
        Me.Line8.Left = 0.04166667!
        Me.Line8.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.375!
        Me.Line8.Width = 7.915973!
        Me.Line8.X1 = 0.04166667!
        Me.Line8.X2 = 7.957639!
        Me.Line8.Y1 = 0.375!
        Me.Line8.Y2 = 0.375!
        '
        'Label10
        '
        Me.Label10.Height = 0.25!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.04166667!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Navy; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Rate Book Setup Report"
        Me.Label10.Top = 0.04166667!
        Me.Label10.Width = 3.958333!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label38, Me.txtFromAge, Me.Label41, Me.txtToAge, Me.Label43, Me.txtFTRate, Me.Label45, Me.txtPTRate})
        Me.Detail1.Height = 0.2395833!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label38
        '
        Me.Label38.Height = 0.1666667!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 2.333333!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label38.Tag = ""
        Me.Label38.Text = "From Age:"
        Me.Label38.Top = 0.04166667!
        Me.Label38.Width = 0.6666667!
        '
        'txtFromAge
        '
        Me.txtFromAge.DataField = "StartAge"
        Me.txtFromAge.Height = 0.1666667!
        Me.txtFromAge.Left = 3.041667!
        Me.txtFromAge.Name = "txtFromAge"
        Me.txtFromAge.OutputFormat = resources.GetString("txtFromAge.OutputFormat")
        Me.txtFromAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFromAge.Tag = ""
        Me.txtFromAge.Text = "StartAge"
        Me.txtFromAge.Top = 0.04166667!
        Me.txtFromAge.Width = 0.6666667!
        '
        'Label41
        '
        Me.Label41.Height = 0.1666667!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 3.75!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label41.Tag = ""
        Me.Label41.Text = "To Age:"
        Me.Label41.Top = 0.04166667!
        Me.Label41.Width = 0.6666667!
        '
        'txtToAge
        '
        Me.txtToAge.DataField = "StopAge"
        Me.txtToAge.Height = 0.1666667!
        Me.txtToAge.Left = 4.458333!
        Me.txtToAge.Name = "txtToAge"
        Me.txtToAge.OutputFormat = resources.GetString("txtToAge.OutputFormat")
        Me.txtToAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtToAge.Tag = ""
        Me.txtToAge.Text = "StopAge"
        Me.txtToAge.Top = 0.04166667!
        Me.txtToAge.Width = 0.6666667!
        '
        'Label43
        '
        Me.Label43.Height = 0.1666667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 5.166667!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label43.Tag = ""
        Me.Label43.Text = "FT Rate:"
        Me.Label43.Top = 0.04166667!
        Me.Label43.Width = 0.6666667!
        '
        'txtFTRate
        '
        Me.txtFTRate.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtFTRate.DataField = "FullTimeRate"
        Me.txtFTRate.Height = 0.1666667!
        Me.txtFTRate.Left = 5.875!
        Me.txtFTRate.Name = "txtFTRate"
        Me.txtFTRate.OutputFormat = resources.GetString("txtFTRate.OutputFormat")
        Me.txtFTRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFTRate.Tag = ""
        Me.txtFTRate.Text = "FullTimeRate"
        Me.txtFTRate.Top = 0.04166667!
        Me.txtFTRate.Width = 0.6666667!
        '
        'Label45
        '
        Me.Label45.Height = 0.1666667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 6.583333!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label45.Tag = ""
        Me.Label45.Text = "PT Rate:"
        Me.Label45.Top = 0.04166667!
        Me.Label45.Width = 0.6666667!
        '
        'txtPTRate
        '
        Me.txtPTRate.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtPTRate.DataField = "PartTimeRate"
        Me.txtPTRate.Height = 0.1666667!
        Me.txtPTRate.Left = 7.291667!
        Me.txtPTRate.Name = "txtPTRate"
        Me.txtPTRate.OutputFormat = resources.GetString("txtPTRate.OutputFormat")
        Me.txtPTRate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtPTRate.Tag = ""
        Me.txtPTRate.Text = "PartTimeRate"
        Me.txtPTRate.Top = 0.04166667!
        Me.txtPTRate.Width = 0.6666667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line16, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line16
        '
        Me.Line16.Height = 0!
        Me.Line16.Left = 0.04166667!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0.04166667!
        Me.Line16.Width = 7.915973!
        Me.Line16.X1 = 0.04166667!
        Me.Line16.X2 = 7.957639!
        Me.Line16.Y1 = 0.04166667!
        Me.Line16.Y2 = 0.04166667!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.042!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.05!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 5.958!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.05!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.663708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02083333!
        Me.Label119.Width = 0.7565833!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.txtRateBookName, Me.txtRateBookID, Me.Label18})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader1.Height = 0.2083333!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 1.708!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Rate Book Name:"
        Me.Label11.Top = 0.02083333!
        Me.Label11.Width = 1.01075!
        '
        'txtRateBookName
        '
        Me.txtRateBookName.DataField = "RateBookName"
        Me.txtRateBookName.Height = 0.1666667!
        Me.txtRateBookName.Left = 2.75!
        Me.txtRateBookName.Name = "txtRateBookName"
        Me.txtRateBookName.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtRateBookName.Tag = ""
        Me.txtRateBookName.Text = "RateBookName"
        Me.txtRateBookName.Top = 0.02083333!
        Me.txtRateBookName.Width = 3.708333!
        '
        'txtRateBookID
        '
        Me.txtRateBookID.DataField = "RateBookID"
        Me.txtRateBookID.Height = 0.1666667!
        Me.txtRateBookID.Left = 1.292!
        Me.txtRateBookID.Name = "txtRateBookID"
        Me.txtRateBookID.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtRateBookID.Tag = ""
        Me.txtRateBookID.Text = "RateBookID"
        Me.txtRateBookID.Top = 0.021!
        Me.txtRateBookID.Width = 0.4166667!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.04166667!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Rate Book ID:"
        Me.Label18.Top = 0.02083333!
        Me.Label18.Width = 1.250333!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BackColor = System.Drawing.Color.White
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line48})
        Me.GroupFooter1.Height = 0.04166667!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Line48
        '
        Me.Line48.Height = 0!
        Me.Line48.Left = 0.04166667!
        Me.Line48.LineWeight = 2.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Tag = ""
        Me.Line48.Top = 0.01041667!
        Me.Line48.Width = 7.916667!
        Me.Line48.X1 = 0.04166667!
        Me.Line48.X2 = 7.958333!
        Me.Line48.Y1 = 0.01041667!
        Me.Line48.Y2 = 0.01041667!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BackColor = System.Drawing.Color.White
        Me.GroupHeader2.CanGrow = False
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label12, Me.txtEffectiveDate, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26})
        Me.GroupHeader2.DataField = "EffectiveDate"
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader2.Height = 0.46875!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label12
        '
        Me.Label12.Height = 0.1659722!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.59375!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Effective Date:"
        Me.Label12.Top = 0.02083333!
        Me.Label12.Width = 1.0!
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.DataField = "EffectiveDate"
        Me.txtEffectiveDate.Height = 0.1666667!
        Me.txtEffectiveDate.Left = 1.59375!
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.OutputFormat = resources.GetString("txtEffectiveDate.OutputFormat")
        Me.txtEffectiveDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtEffectiveDate.Tag = ""
        Me.txtEffectiveDate.Text = "EffectiveDate"
        Me.txtEffectiveDate.Top = 0.02083333!
        Me.txtEffectiveDate.Width = 0.9166667!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.25!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "ID"
        Me.Label19.Top = 0.3020833!
        Me.Label19.Width = 0.4583333!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 1.75!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Description"
        Me.Label20.Top = 0.3020833!
        Me.Label20.Width = 1.416667!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.208333!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "Pay. Type"
        Me.Label21.Top = 0.3020833!
        Me.Label21.Width = 0.7916667!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.041667!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Rate Type"
        Me.Label22.Top = 0.3020833!
        Me.Label22.Width = 0.7916667!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.875!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Sib. Disc."
        Me.Label23.Top = 0.3020833!
        Me.Label23.Width = 0.7083333!
        '
        'Label24
        '
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.625!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "After Hours"
        Me.Label24.Top = 0.3020833!
        Me.Label24.Width = 0.7083333!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 6.375!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Weekend"
        Me.Label25.Top = 0.3020833!
        Me.Label25.Width = 0.7083333!
        '
        'Label26
        '
        Me.Label26.Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 7.125!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Special Needs"
        Me.Label26.Top = 0.3020833!
        Me.Label26.Width = 0.8333333!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.BackColor = System.Drawing.Color.White
        Me.GroupHeader3.CanGrow = False
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRateBookDetailID, Me.txtDescription, Me.txtPaymentType, Me.txtRateType, Me.txtSiblingDiscount, Me.txtAfterHours, Me.txtWeekend, Me.txtSpecialNeeds, Me.Line37})
        Me.GroupHeader3.DataField = "Description"
        Me.GroupHeader3.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader3.Height = 0.1666667!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'txtRateBookDetailID
        '
        Me.txtRateBookDetailID.DataField = "RateBookDetailID"
        Me.txtRateBookDetailID.Height = 0.1666667!
        Me.txtRateBookDetailID.Left = 1.25!
        Me.txtRateBookDetailID.Name = "txtRateBookDetailID"
        Me.txtRateBookDetailID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateBookDetailID.Tag = ""
        Me.txtRateBookDetailID.Text = "RateBookDetailID"
        Me.txtRateBookDetailID.Top = 0.0!
        Me.txtRateBookDetailID.Width = 0.4583333!
        '
        'txtDescription
        '
        Me.txtDescription.DataField = "Description"
        Me.txtDescription.Height = 0.1666667!
        Me.txtDescription.Left = 1.75!
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtDescription.Tag = ""
        Me.txtDescription.Text = "Description"
        Me.txtDescription.Top = 0.0!
        Me.txtDescription.Width = 1.416667!
        '
        'txtPaymentType
        '
        Me.txtPaymentType.DataField = "PaymentType"
        Me.txtPaymentType.Height = 0.1666667!
        Me.txtPaymentType.Left = 3.208333!
        Me.txtPaymentType.Name = "txtPaymentType"
        Me.txtPaymentType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtPaymentType.Tag = ""
        Me.txtPaymentType.Text = "PaymentType"
        Me.txtPaymentType.Top = 0.0!
        Me.txtPaymentType.Width = 0.7916667!
        '
        'txtRateType
        '
        Me.txtRateType.DataField = "RateType"
        Me.txtRateType.Height = 0.1666667!
        Me.txtRateType.Left = 4.041667!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = "RateType"
        Me.txtRateType.Top = 0.0!
        Me.txtRateType.Width = 0.7916667!
        '
        'txtSiblingDiscount
        '
        Me.txtSiblingDiscount.DataField = "SiblingDiscount"
        Me.txtSiblingDiscount.Height = 0.1666667!
        Me.txtSiblingDiscount.Left = 4.875!
        Me.txtSiblingDiscount.Name = "txtSiblingDiscount"
        Me.txtSiblingDiscount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtSiblingDiscount.Tag = ""
        Me.txtSiblingDiscount.Text = "SiblingDiscount"
        Me.txtSiblingDiscount.Top = 0.0!
        Me.txtSiblingDiscount.Width = 0.7083333!
        '
        'txtAfterHours
        '
        Me.txtAfterHours.DataField = "AfterHours"
        Me.txtAfterHours.Height = 0.1666667!
        Me.txtAfterHours.Left = 5.625!
        Me.txtAfterHours.Name = "txtAfterHours"
        Me.txtAfterHours.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtAfterHours.Tag = ""
        Me.txtAfterHours.Text = "AfterHours"
        Me.txtAfterHours.Top = 0.0!
        Me.txtAfterHours.Width = 0.7083333!
        '
        'txtWeekend
        '
        Me.txtWeekend.DataField = "Weekend"
        Me.txtWeekend.Height = 0.1666667!
        Me.txtWeekend.Left = 6.375!
        Me.txtWeekend.Name = "txtWeekend"
        Me.txtWeekend.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtWeekend.Tag = ""
        Me.txtWeekend.Text = "Weekend"
        Me.txtWeekend.Top = 0.0!
        Me.txtWeekend.Width = 0.7083333!
        '
        'txtSpecialNeeds
        '
        Me.txtSpecialNeeds.DataField = "SpecialNeeds"
        Me.txtSpecialNeeds.Height = 0.1666667!
        Me.txtSpecialNeeds.Left = 7.125!
        Me.txtSpecialNeeds.Name = "txtSpecialNeeds"
        Me.txtSpecialNeeds.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtSpecialNeeds.Tag = ""
        Me.txtSpecialNeeds.Text = "SpecialNeeds"
        Me.txtSpecialNeeds.Top = 0.0!
        Me.txtSpecialNeeds.Width = 0.7083333!
        '
        'Line37
        '
        Me.Line37.Height = 0!
        Me.Line37.Left = 1.25!
        Me.Line37.LineWeight = 0!
        Me.Line37.Name = "Line37"
        Me.Line37.Tag = ""
        Me.Line37.Top = 0.0!
        Me.Line37.Width = 6.708333!
        Me.Line37.X1 = 1.25!
        Me.Line37.X2 = 7.958333!
        Me.Line37.Y1 = 0.0!
        Me.Line37.Y2 = 0.0!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.CanGrow = False
        Me.GroupHeader4.DataField = "RateType"
        Me.GroupHeader4.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.FirstDetail
        Me.GroupHeader4.Height = 0!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.TextBox1})
        Me.GroupHeader5.DataField = "Description"
        Me.GroupHeader5.Height = 0.1979167!
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'Label1
        '
        Me.Label1.Height = 0.1659722!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.5!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Description:"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.0!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Description"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 1.5!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Description"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.9166667!
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Height = 0!
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'SetupRateBookReport
        '
        Me.MasterReport = False
        DataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        DataSource1.SQL = "Select * from [qrptSetupRateBook]"
        Me.DataSource = DataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPTRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateBookName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateBookID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateBookDetailID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSiblingDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAfterHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeekend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialNeeds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
    Friend WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFromAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtToAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtFTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPTRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtRateBookName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateBookID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Friend WithEvents Line48 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtRateBookDetailID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDescription As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtPaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSiblingDiscount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAfterHours As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtWeekend As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSpecialNeeds As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line37 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader5 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter5 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
