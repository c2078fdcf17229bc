<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChildAbsenceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        'This call is required by the ActiveReport Designer
        InitializeComponent()
    End Sub

    'ActiveReport overrides dispose to clean-up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'Required by the ActiveReports Designer
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChildAbsenceReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAbsenceType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtExcused = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProgramID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.DateRangeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.DateRangeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CriteriaHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ShowCriteria = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ShowTotals = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CriteriaFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.LineHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LineFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.DetailHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DetailFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAbsenceType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExcused, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Header1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShowCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShowTotals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyName, Me.txtChildName, Me.txtSpecialistName, Me.Text8, Me.txtAbsenceType, Me.txtExcused, Me.txtChildAge, Me.ProgramID, Me.Label8, Me.Label10})
        Me.Detail.Height = 0.1870833!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.188!
        Me.txtFamilyName.Left = 2.618!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.01!
        Me.txtFamilyName.Width = 0.9530001!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.198!
        Me.txtChildName.Left = 0.9490004!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "txtChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.051!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.2083333!
        Me.txtSpecialistName.Left = 3.571!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = "txtSpecialistName"
        Me.txtSpecialistName.Top = 0.0!
        Me.txtSpecialistName.Width = 1.197667!
        '
        'Text8
        '
        Me.Text8.DataField = "Absences"
        Me.Text8.Height = 0.2083333!
        Me.Text8.Left = 6.920001!
        Me.Text8.Name = "Text8"
        Me.Text8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.Text8.Tag = ""
        Me.Text8.Text = "Absences"
        Me.Text8.Top = 0.0!
        Me.Text8.Width = 0.6219993!
        '
        'txtAbsenceType
        '
        Me.txtAbsenceType.DataField = "AbsenceType"
        Me.txtAbsenceType.Height = 0.2083333!
        Me.txtAbsenceType.Left = 6.087!
        Me.txtAbsenceType.Name = "txtAbsenceType"
        Me.txtAbsenceType.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtAbsenceType.Tag = ""
        Me.txtAbsenceType.Text = "AbsenceType"
        Me.txtAbsenceType.Top = 0.0!
        Me.txtAbsenceType.Width = 0.8333333!
        '
        'txtExcused
        '
        Me.txtExcused.DataField = "Excused"
        Me.txtExcused.Height = 0.2083333!
        Me.txtExcused.Left = 7.542!
        Me.txtExcused.Name = "txtExcused"
        Me.txtExcused.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtExcused.Tag = ""
        Me.txtExcused.Text = "Excused"
        Me.txtExcused.Top = 0.0!
        Me.txtExcused.Width = 0.4579997!
        '
        'txtChildAge
        '
        Me.txtChildAge.DataField = "ChildAge"
        Me.txtChildAge.Height = 0.2083333!
        Me.txtChildAge.Left = 0.0!
        Me.txtChildAge.Name = "txtChildAge"
        Me.txtChildAge.OutputFormat = resources.GetString("txtChildAge.OutputFormat")
        Me.txtChildAge.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.txtChildAge.Tag = ""
        Me.txtChildAge.Text = "Age"
        Me.txtChildAge.Top = 0.0!
        Me.txtChildAge.Width = 0.4273337!
        '
        'ProgramID
        '
        Me.ProgramID.DataField = "ProgramName"
        Me.ProgramID.Height = 0.2083333!
        Me.ProgramID.Left = 4.769!
        Me.ProgramID.Name = "ProgramID"
        Me.ProgramID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.ProgramID.Tag = ""
        Me.ProgramID.Text = "ProgramName"
        Me.ProgramID.Top = 0.0!
        Me.ProgramID.Width = 1.318!
        '
        'Label8
        '
        Me.Label8.DataField = "ChildID"
        Me.Label8.Height = 0.208!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.427!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-align:" &
    " left; ddo-char-set: 1"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Child ID"
        Me.Label8.Top = 0.0!
        Me.Label8.Width = 0.5220001!
        '
        'Label10
        '
        Me.Label10.DataField = "FamilyID"
        Me.Label10.Height = 0.1979167!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 2.0!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-align:" &
    " left; ddo-char-set: 1"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Fam ID"
        Me.Label10.Top = 0.0!
        Me.Label10.Width = 0.618!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label15})
        Me.PageFooter.Height = 0.313!
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0.0!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 0.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0!
        Me.Line32.Width = 8.0!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 8.0!
        Me.Line32.Y1 = 0.0!
        Me.Line32.Y2 = 0.0!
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
        Me.ReportInfo1.Top = 0.113!
        Me.ReportInfo1.Width = 2.573!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.1667!
        Me.ReportInfo2.Left = 5.282!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.146!
        Me.ReportInfo2.Width = 2.718299!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.349!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.132!
        Me.Label15.Width = 1.3021!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line26})
        Me.ReportHeader.Height = 0.4583333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4166667!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
    " 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Child Absences Report "
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 3.979!
        '
        'Line26
        '
        Me.Line26.Height = 0.0!
        Me.Line26.Left = 0.0!
        Me.Line26.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 0.4166667!
        Me.Line26.Width = 8.0!
        Me.Line26.X1 = 0.0!
        Me.Line26.X2 = 8.0!
        Me.Line26.Y1 = 0.4166667!
        Me.Line26.Y2 = 0.4166667!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'DateRangeHeader
        '
        Me.DateRangeHeader.BackColor = System.Drawing.Color.White
        Me.DateRangeHeader.CanGrow = False
        Me.DateRangeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Header1})
        Me.DateRangeHeader.Name = "DateRangeHeader"
        '
        'Header1
        '
        Me.Header1.DataField = "DateRange"
        Me.Header1.Height = 0.25!
        Me.Header1.Left = 0.04166667!
        Me.Header1.Name = "Header1"
        Me.Header1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 12" &
    "pt; font-style: italic; font-weight: bold; text-align: left"
        Me.Header1.Tag = ""
        Me.Header1.Text = "Children Absent From"
        Me.Header1.Top = 0.0!
        Me.Header1.Width = 7.875!
        '
        'DateRangeFooter
        '
        Me.DateRangeFooter.Height = 0.0!
        Me.DateRangeFooter.Name = "DateRangeFooter"
        '
        'Label1
        '
        Me.Label1.Height = 0.1667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.9167!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Total"
        Me.Label1.Top = 0.04170001!
        Me.Label1.Width = 0.8333!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "Absences"
        Me.TextBox1.Height = 0.1667!
        Me.TextBox1.Left = 6.7917!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.TextBox1.SummaryGroup = "SortIDHeader"
        Me.TextBox1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "SumAbsences"
        Me.TextBox1.Top = 0.04170001!
        Me.TextBox1.Width = 0.7083!
        '
        'CriteriaHeader
        '
        Me.CriteriaHeader.BackColor = System.Drawing.Color.White
        Me.CriteriaHeader.CanGrow = False
        Me.CriteriaHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.ShowCriteria, Me.ShowTotals})
        Me.CriteriaHeader.Height = 0.8020833!
        Me.CriteriaHeader.KeepTogether = True
        Me.CriteriaHeader.Name = "CriteriaHeader"
        Me.CriteriaHeader.Visible = False
        '
        'Label53
        '
        Me.Label53.Height = 0.1666667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.04166667!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Specialist ID:"
        Me.Label53.Top = 0.25!
        Me.Label53.Width = 1.208333!
        '
        'Label54
        '
        Me.Label54.Height = 0.1666667!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0.04166667!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label54.Tag = ""
        Me.Label54.Text = "Division:"
        Me.Label54.Top = 0.08333334!
        Me.Label54.Width = 1.208333!
        '
        'Label55
        '
        Me.Label55.Height = 0.1666667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.04166667!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = "Absence Type:"
        Me.Label55.Top = 0.4166667!
        Me.Label55.Width = 1.208333!
        '
        'Label56
        '
        Me.Label56.Height = 0.2006667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 0.042!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Number of Absences:"
        Me.Label56.Top = 0.583!
        Me.Label56.Width = 1.208333!
        '
        'ShowCriteria
        '
        Me.ShowCriteria.Height = 0.2083333!
        Me.ShowCriteria.Left = 4.125!
        Me.ShowCriteria.Name = "ShowCriteria"
        Me.ShowCriteria.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.ShowCriteria.Tag = ""
        Me.ShowCriteria.Text = "ShowCriteria"
        Me.ShowCriteria.Top = 0.083!
        Me.ShowCriteria.Visible = False
        Me.ShowCriteria.Width = 1.333333!
        '
        'ShowTotals
        '
        Me.ShowTotals.Height = 0.2083333!
        Me.ShowTotals.Left = 5.417!
        Me.ShowTotals.Name = "ShowTotals"
        Me.ShowTotals.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.ShowTotals.Tag = ""
        Me.ShowTotals.Text = "ShowTotals"
        Me.ShowTotals.Top = 0.083!
        Me.ShowTotals.Visible = False
        Me.ShowTotals.Width = 1.333333!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0.0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        Me.CriteriaFooter.Visible = False
        '
        'LineHeader
        '
        Me.LineHeader.BackColor = System.Drawing.Color.White
        Me.LineHeader.CanGrow = False
        Me.LineHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line19})
        Me.LineHeader.Height = 0.04166667!
        Me.LineHeader.KeepTogether = True
        Me.LineHeader.Name = "LineHeader"
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.02083333!
        Me.Line19.Width = 8.0!
        Me.Line19.X1 = 0.0!
        Me.Line19.X2 = 8.0!
        Me.Line19.Y1 = 0.02083333!
        Me.Line19.Y2 = 0.02083333!
        '
        'LineFooter
        '
        Me.LineFooter.Height = 0.0!
        Me.LineFooter.Name = "LineFooter"
        Me.LineFooter.Visible = False
        '
        'DetailHeader
        '
        Me.DetailHeader.BackColor = System.Drawing.Color.White
        Me.DetailHeader.CanGrow = False
        Me.DetailHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label9, Me.Label2, Me.Label3, Me.Label4, Me.Label7, Me.Line9, Me.Label12, Me.Label14, Me.Label0, Me.Label5, Me.Label6})
        Me.DetailHeader.Height = 0.2291667!
        Me.DetailHeader.KeepTogether = True
        Me.DetailHeader.Name = "DetailHeader"
        Me.DetailHeader.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
        '
        'Label9
        '
        Me.Label9.Height = 0.1979167!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.98!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Family ID"
        Me.Label9.Top = 0.01!
        Me.Label9.Width = 1.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.1979167!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.618!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Family"
        Me.Label2.Top = 0.01!
        Me.Label2.Width = 0.9120002!
        '
        'Label3
        '
        Me.Label3.Height = 0.1979167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.9490001!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Child"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 1.031!
        '
        'Label4
        '
        Me.Label4.Height = 0.1979167!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.529667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Specialist"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 1.239!
        '
        'Label7
        '
        Me.Label7.Height = 0.1979167!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.920001!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Absences"
        Me.Label7.Top = 0.01!
        Me.Label7.Width = 0.58!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.0!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.2083333!
        Me.Line9.Width = 8.0!
        Me.Line9.X1 = 0.0!
        Me.Line9.X2 = 8.0!
        Me.Line9.Y1 = 0.2083333!
        Me.Line9.Y2 = 0.2083333!
        '
        'Label12
        '
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 6.087!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Abs. Type"
        Me.Label12.Top = 0.0!
        Me.Label12.Width = 0.8223333!
        '
        'Label14
        '
        Me.Label14.Height = 0.1979167!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 7.51!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Exc."
        Me.Label14.Top = 0.0!
        Me.Label14.Width = 0.4899996!
        '
        'Label0
        '
        Me.Label0.Height = 0.1979167!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0.0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Age"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 0.427!
        '
        'Label5
        '
        Me.Label5.Height = 0.1979167!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.769!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Program"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 1.317667!
        '
        'Label6
        '
        Me.Label6.Height = 0.1979167!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.371!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Child ID"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.578!
        '
        'DetailFooter
        '
        Me.DetailFooter.Height = 0.0!
        Me.DetailFooter.Name = "DetailFooter"
        Me.DetailFooter.Visible = False
        '
        'SortIDHeader
        '
        Me.SortIDHeader.DataField = "SortID"
        Me.SortIDHeader.Height = 0.0!
        Me.SortIDHeader.Name = "SortIDHeader"
        '
        'SortIDFooter
        '
        Me.SortIDFooter.CanGrow = False
        Me.SortIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.TextBox1, Me.Line1})
        Me.SortIDFooter.Height = 0.3333!
        Me.SortIDFooter.KeepTogether = True
        Me.SortIDFooter.Name = "SortIDFooter"
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.25!
        Me.Line1.Width = 8.0!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 8.0!
        Me.Line1.Y1 = 0.25!
        Me.Line1.Y2 = 0.25!
        '
        'ChildAbsenceReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=SQLNCLI10.1;Integrated Security=SSPI;Persist Security Info=False;User ID" &
    "=""""" & ";Initial Catalog= thunderball_development;Data Source=SQLSERVER\SQL2005;Initial File Na" &
    "me="""";Server SPN=""""" & ""
        OleDBDataSource1.SQL = "EXEC srptChildAbsence 0, NULL, NULL, NULL, NULL, NULL, 0, 1, 2, NULL, NULL"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.DateRangeHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.LineHeader)
        Me.Sections.Add(Me.DetailHeader)
        Me.Sections.Add(Me.SortIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.SortIDFooter)
        Me.Sections.Add(Me.DetailFooter)
        Me.Sections.Add(Me.LineFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.DateRangeFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAbsenceType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExcused, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Header1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShowCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShowTotals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAbsenceType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtExcused As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtChildAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ProgramID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents DateRangeHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Header1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents DateRangeFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents CriteriaHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CriteriaFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents LineHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents LineFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DetailHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents DetailFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Public WithEvents ShowCriteria As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Public WithEvents ShowTotals As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SortIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
