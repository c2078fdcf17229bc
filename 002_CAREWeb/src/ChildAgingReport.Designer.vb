''' <summary>
''' Summary description for Child_Aging_Report.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ChildAgingReport
	Inherits GrapeCity.ActiveReports.SectionReport
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	''' <summary>
	''' Required method for Designer support - do not modify
	''' the contents of this method with the code editor.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChildAgingReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.EffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20, Me.Text7, Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label0, Me.Line9, Me.Label15, Me.Label18, Me.Label7})
        Me.PageHeader.Height = 1.375!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Child Aging Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 3.46875!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.4583333!
        Me.Line19.Width = 7.832639!
        Me.Line19.X1 = 0!
        Me.Line19.X2 = 7.832639!
        Me.Line19.Y1 = 0.4583333!
        Me.Line19.Y2 = 0.4583333!
        '
        'Line20
        '
        Me.Line20.Height = 0!
        Me.Line20.Left = 0!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.5!
        Me.Line20.Width = 7.832639!
        Me.Line20.X1 = 0!
        Me.Line20.X2 = 7.832639!
        Me.Line20.Y1 = 0.5!
        Me.Line20.Y2 = 0.5!
        '
        'Text7
        '
        Me.Text7.DataField = "DateRange"
        Me.Text7.Height = 0.25!
        Me.Text7.Left = 0!
        Me.Text7.Name = "Text7"
        Me.Text7.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "12pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Text7.Tag = ""
        Me.Text7.Text = Nothing
        Me.Text7.Top = 0.5416667!
        Me.Text7.Width = 7.5!
        '
        'Label1
        '
        Me.Label1.Height = 0.375!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.3333333!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center" &
    ""
        Me.Label1.Tag = ""
        Me.Label1.Text = "Effective Date"
        Me.Label1.Top = 0.875!
        Me.Label1.Width = 0.625!
        '
        'Label2
        '
        Me.Label2.Height = 0.2083333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.458!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Family Name"
        Me.Label2.Top = 1.041667!
        Me.Label2.Width = 1.594!
        '
        'Label3
        '
        Me.Label3.Height = 0.2083333!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.552!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child Name"
        Me.Label3.Top = 1.041667!
        Me.Label3.Width = 1.385!
        '
        'Label4
        '
        Me.Label4.Height = 0.2079997!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.937!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Specialist"
        Me.Label4.Top = 1.052!
        Me.Label4.Width = 1.271!
        '
        'Label5
        '
        Me.Label5.Height = 0.2079997!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.208!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Program"
        Me.Label5.Top = 1.052!
        Me.Label5.Width = 0.823!
        '
        'Label0
        '
        Me.Label0.Height = 0.1979167!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Age"
        Me.Label0.Top = 1.052083!
        Me.Label0.Width = 0.3333333!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 1.260417!
        Me.Line9.Width = 7.832639!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 7.832639!
        Me.Line9.Y1 = 1.260417!
        Me.Line9.Y2 = 1.260417!
        '
        'Label15
        '
        Me.Label15.Height = 0.375!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.9580001!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center" &
    ""
        Me.Label15.Tag = ""
        Me.Label15.Text = "Family ID"
        Me.Label15.Top = 0.875!
        Me.Label15.Width = 0.5003333!
        '
        'Label18
        '
        Me.Label18.Height = 0.375!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 3.052083!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center" &
    ""
        Me.Label18.Tag = ""
        Me.Label18.Text = "Child ID"
        Me.Label18.Top = 0.875!
        Me.Label18.Width = 0.5!
        '
        'Label7
        '
        Me.Label7.Height = 0.2079997!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 7.092!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Provider"
        Me.Label7.Top = 1.042!
        Me.Label7.Width = 0.7403336!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ChildAge, Me.EffectiveDate, Me.txtFamilyName, Me.txtChildName, Me.txtSpecialistName, Me.ProgramID, Me.txtFamilyID, Me.txtChildID, Me.TextBox1})
        Me.Detail1.Height = 0.2183333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'ChildAge
        '
        Me.ChildAge.DataField = "ChildAge"
        Me.ChildAge.Height = 0.2083333!
        Me.ChildAge.Left = 0!
        Me.ChildAge.Name = "ChildAge"
        Me.ChildAge.OutputFormat = resources.GetString("ChildAge.OutputFormat")
        Me.ChildAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.ChildAge.Tag = ""
        Me.ChildAge.Text = "Age"
        Me.ChildAge.Top = 0!
        Me.ChildAge.Width = 0.333!
        '
        'EffectiveDate
        '
        Me.EffectiveDate.DataField = "BirthDate"
        Me.EffectiveDate.Height = 0.2083333!
        Me.EffectiveDate.Left = 0.333!
        Me.EffectiveDate.Name = "EffectiveDate"
        Me.EffectiveDate.OutputFormat = resources.GetString("EffectiveDate.OutputFormat")
        Me.EffectiveDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.EffectiveDate.Tag = ""
        Me.EffectiveDate.Text = "EffectiveDate"
        Me.EffectiveDate.Top = 0.0!
        Me.EffectiveDate.Width = 0.5840001!
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.2083333!
        Me.txtFamilyName.Left = 1.5!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.0!
        Me.txtFamilyName.Width = 1.552!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.2083333!
        Me.txtChildName.Left = 3.552!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "txtChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.385!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.2083333!
        Me.txtSpecialistName.Left = 4.937!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = "txtSpecialistName"
        Me.txtSpecialistName.Top = 0.00999999!
        Me.txtSpecialistName.Width = 1.271!
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramName"
        Me.ProgramID.Height = 0.2083333!
        Me.ProgramID.Left = 6.208!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.ProgramID.Tag = ""
        Me.ProgramID.Text = "ProgramName"
        Me.ProgramID.Top = 0.00999999!
        Me.ProgramID.Width = 0.8229998!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.2083333!
        Me.txtFamilyID.Left = 0.9580001!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 0.5!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.2083333!
        Me.txtChildID.Left = 3.052!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.0!
        Me.txtChildID.Width = 0.5000002!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderName"
        Me.TextBox1.Height = 0.2083333!
        Me.TextBox1.Left = 7.092!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ProviderName"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 0.7403336!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo2, Me.ReportInfo1, Me.Label6})
        Me.PageFooter.Height = 0.313!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0!
        Me.Line32.Width = 7.832639!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 7.832639!
        Me.Line32.Y1 = 0!
        Me.Line32.Y2 = 0!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1875!
        Me.ReportInfo2.Left = 4.125!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " &
    "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.125!
        Me.ReportInfo2.Width = 3.7083!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.188!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0.125!
        Me.ReportInfo1.Width = 2.573!
        '
        'Label6
        '
        Me.Label6.Height = 0.1506584!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 3.286!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: no" &
    "rmal; text-align: center"
        Me.Label6.Text = "CARE"
        Me.Label6.Top = 0.142!
        Me.Label6.Width = 1.3021!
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
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label11, Me.Text12, Me.Line13, Me.Line14})
        Me.ReportFooter.Height = 0.2083!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label11
        '
        Me.Label11.Height = 0.2083333!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.01041667!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Total number of children:"
        Me.Label11.Top = 0!
        Me.Label11.Width = 1.59375!
        '
        'Text12
        '
        Me.Text12.DataField = "ChildID"
        Me.Text12.Height = 0.1875!
        Me.Text12.Left = 1.687!
        Me.Text12.Name = "Text12"
        Me.Text12.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "0pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Text12.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Text12.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Text12.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.Text12.Tag = ""
        Me.Text12.Text = "Total"
        Me.Text12.Top = 0.01041667!
        Me.Text12.Width = 1.09425!
        '
        'Line13
        '
        Me.Line13.Height = 0!
        Me.Line13.Left = 0!
        Me.Line13.LineWeight = 0!
        Me.Line13.Name = "Line13"
        Me.Line13.Tag = ""
        Me.Line13.Top = 0.01041667!
        Me.Line13.Width = 7.832639!
        Me.Line13.X1 = 0!
        Me.Line13.X2 = 7.832639!
        Me.Line13.Y1 = 0.01041667!
        Me.Line13.Y2 = 0.01041667!
        '
        'Line14
        '
        Me.Line14.Height = 0!
        Me.Line14.Left = 0!
        Me.Line14.LineWeight = 0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 0.2083333!
        Me.Line14.Width = 7.832639!
        Me.Line14.X1 = 0!
        Me.Line14.X2 = 7.832639!
        Me.Line14.Y1 = 0.2083333!
        Me.Line14.Y2 = 0.2083333!
        '
        'Child_Aging_Report
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=SQLNCLI10.1;Integrated Security=SSPI;Persist Security Info=False;User " &
    "ID="""";Initial Catalog= thunderball_development;Data Source=SQLSERVER\SQL2005;I" &
    "nitial File Name="""";Server SPN="""""
        OleDBDataSource1.SQL = "EXEC srptChildAging NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.333!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.875!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EffectiveDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
	Friend WithEvents ChildAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents EffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
	Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
	Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents Text12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
	Friend WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
