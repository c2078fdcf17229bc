<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ComplianceReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ComplianceReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ComplianceTask = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CompletionDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.SpecialistIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SpecialistIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ComplianceSubjectIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtComplianceType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ComplianceSubjectIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ComplianceIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ComplianceIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ComplianceSubjectNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ComplianceSubjectNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.DueDateHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.DueDateFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComplianceTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompletionDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComplianceType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label4, Me.Line6, Me.Line7})
        Me.PageHeader.Height = 0.4166667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label4
        '
        Me.Label4.Height = 0.2916667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.04166667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 14pt; font-weight: bold; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Compliance Report"
        Me.Label4.Top = 0!
        Me.Label4.Width = 3.0!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0.04166667!
        Me.Line6.LineColor = System.Drawing.Color.Navy
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.2916667!
        Me.Line6.Width = 7.416667!
        Me.Line6.X1 = 0.04166667!
        Me.Line6.X2 = 7.458333!
        Me.Line6.Y1 = 0.2916667!
        Me.Line6.Y2 = 0.2916667!
        '
        'Line7
        '
        Me.Line7.Height = 0!
        Me.Line7.Left = 0.04166667!
        Me.Line7.LineColor = System.Drawing.Color.Navy
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.3333333!
        Me.Line7.Width = 7.416667!
        Me.Line7.X1 = 0.04166667!
        Me.Line7.X2 = 7.458333!
        Me.Line7.Y1 = 0.3333333!
        Me.Line7.Y2 = 0.3333333!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ComplianceTask, Me.CompletionDate, Me.txtMemo})
        Me.Detail.Height = 0.3333333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'ComplianceTask
        '
        Me.ComplianceTask.DataField = "ComplianceTask"
        Me.ComplianceTask.Height = 0.1666667!
        Me.ComplianceTask.Left = 1.458333!
        Me.ComplianceTask.Name = "ComplianceTask"
        Me.ComplianceTask.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.ComplianceTask.Tag = ""
        Me.ComplianceTask.Text = "ComplianceTask"
        Me.ComplianceTask.Top = 0.04166667!
        Me.ComplianceTask.Width = 1.125!
        '
        'CompletionDate
        '
        Me.CompletionDate.DataField = "CompletionDate"
        Me.CompletionDate.Height = 0.1666667!
        Me.CompletionDate.Left = 0.375!
        Me.CompletionDate.Name = "CompletionDate"
        Me.CompletionDate.OutputFormat = resources.GetString("CompletionDate.OutputFormat")
        Me.CompletionDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.CompletionDate.Tag = ""
        Me.CompletionDate.Text = "CompletionDate"
        Me.CompletionDate.Top = 0.04166667!
        Me.CompletionDate.Width = 0.875!
        '
        'txtMemo
        '
        Me.txtMemo.DataField = "Memo"
        Me.txtMemo.Height = 0.2916667!
        Me.txtMemo.Left = 2.635417!
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtMemo.Tag = ""
        Me.txtMemo.Text = "Memo"
        Me.txtMemo.Top = 0.04166667!
        Me.txtMemo.Width = 4.822917!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Line9, Me.Label15})
        Me.PageFooter.Height = 0.2417!
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.1667!
        Me.ReportInfo1.Left = 0.0417!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; vertical-align: top; ddo-char-set: 1"
        Me.ReportInfo1.Top = 0.0417!
        Me.ReportInfo1.Width = 2.0!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 4.33!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right; vertical-align: top; ddo-char-set: 1"
        Me.ReportInfo2.Top = 0.0417!
        Me.ReportInfo2.Width = 3.125!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 0.04166667!
        Me.Line9.LineWeight = 0!
        Me.Line9.Name = "Line9"
        Me.Line9.Tag = ""
        Me.Line9.Top = 0.04166667!
        Me.Line9.Width = 7.416667!
        Me.Line9.X1 = 0.04166667!
        Me.Line9.X2 = 7.458333!
        Me.Line9.Y1 = 0.04166667!
        Me.Line9.Y2 = 0.04166667!
        '
        'Label15
        '
        Me.Label15.Height = 0.1506584!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 3.099!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: Times New Roman; font-size: 9pt; font-style: italic; font-weight: nor" &
    "mal; text-align: center"
        Me.Label15.Text = "CARE"
        Me.Label15.Top = 0.049!
        Me.Label15.Width = 1.3021!
        '
        'SpecialistIDHeader
        '
        Me.SpecialistIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.TextBox1, Me.Line2})
        Me.SpecialistIDHeader.DataField = "SpecialistID"
        Me.SpecialistIDHeader.Height = 0.375!
        Me.SpecialistIDHeader.KeepTogether = True
        Me.SpecialistIDHeader.Name = "SpecialistIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2083!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0417!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: justify"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Specialist Name: "
        Me.Label1.Top = 0.0833!
        Me.Label1.Width = 1.2083!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "SpecialistName"
        Me.TextBox1.Height = 0.1667!
        Me.TextBox1.Left = 1.2917!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "SpecialistName"
        Me.TextBox1.Top = 0.0833!
        Me.TextBox1.Width = 2.0!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.2917!
        Me.Line2.Width = 7.4167!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 7.4167!
        Me.Line2.Y1 = 0.2917!
        Me.Line2.Y2 = 0.2917!
        '
        'SpecialistIDFooter
        '
        Me.SpecialistIDFooter.Height = 0!
        Me.SpecialistIDFooter.Name = "SpecialistIDFooter"
        Me.SpecialistIDFooter.Visible = False
        '
        'ComplianceSubjectIDHeader
        '
        Me.ComplianceSubjectIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblName, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.lblID, Me.TextBox5, Me.TextBox6, Me.txtComplianceType})
        Me.ComplianceSubjectIDHeader.DataField = "ComplianceSubjectID"
        Me.ComplianceSubjectIDHeader.Height = 0.6667!
        Me.ComplianceSubjectIDHeader.KeepTogether = True
        Me.ComplianceSubjectIDHeader.Name = "ComplianceSubjectIDHeader"
        '
        'lblName
        '
        Me.lblName.Height = 0.2083!
        Me.lblName.HyperLink = Nothing
        Me.lblName.Left = 0.0417!
        Me.lblName.Name = "lblName"
        Me.lblName.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: justify"
        Me.lblName.Tag = ""
        Me.lblName.Text = "Name: "
        Me.lblName.Top = 0.0417!
        Me.lblName.Width = 1.2083!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "ComplianceSubjectName"
        Me.TextBox2.Height = 0.2083!
        Me.TextBox2.Left = 1.2917!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ComplianceSubjectName"
        Me.TextBox2.Top = 0.0417!
        Me.TextBox2.Width = 2.5!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "MailingAddress"
        Me.TextBox3.Height = 0.2083!
        Me.TextBox3.Left = 1.2917!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "MailingAddress"
        Me.TextBox3.Top = 0.25!
        Me.TextBox3.Width = 2.7083!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "CityStateZipCode"
        Me.TextBox4.Height = 0.2083!
        Me.TextBox4.Left = 1.2917!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "=FixCityStateZip([MailingCity],[MailingState],[MailingZipcode],True)"
        Me.TextBox4.Top = 0.4583!
        Me.TextBox4.Width = 2.7083!
        '
        'lblID
        '
        Me.lblID.Height = 0.2083!
        Me.lblID.HyperLink = Nothing
        Me.lblID.Left = 4.0417!
        Me.lblID.Name = "lblID"
        Me.lblID.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: justify"
        Me.lblID.Tag = ""
        Me.lblID.Text = "ID: "
        Me.lblID.Top = 0.0417!
        Me.lblID.Width = 1.2083!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "ComplianceTypeID"
        Me.TextBox5.Height = 0.2076!
        Me.TextBox5.Left = 4.8438!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "ComplianceTypeID"
        Me.TextBox5.Top = 0.0417!
        Me.TextBox5.Width = 1.0!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.DataField = "Phone"
        Me.TextBox6.Height = 0.2083!
        Me.TextBox6.Left = 4.042!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "=FormatField([Phone],""PhoneNumber"")"
        Me.TextBox6.Top = 0.25!
        Me.TextBox6.Width = 2.5!
        '
        'txtComplianceType
        '
        Me.txtComplianceType.DataField = "ComplianceType"
        Me.txtComplianceType.Height = 0.1979167!
        Me.txtComplianceType.Left = 6.270833!
        Me.txtComplianceType.Name = "txtComplianceType"
        Me.txtComplianceType.Style = "background-color: LightBlue"
        Me.txtComplianceType.Text = "ComplianceType"
        Me.txtComplianceType.Top = 0.04166667!
        Me.txtComplianceType.Visible = False
        Me.txtComplianceType.Width = 1.0!
        '
        'ComplianceSubjectIDFooter
        '
        Me.ComplianceSubjectIDFooter.Height = 0!
        Me.ComplianceSubjectIDFooter.Name = "ComplianceSubjectIDFooter"
        Me.ComplianceSubjectIDFooter.Visible = False
        '
        'ComplianceIDHeader
        '
        Me.ComplianceIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label5, Me.lblSpecialistName, Me.txtSpecialistName, Me.TextBox8, Me.Label7, Me.Label8, Me.Label9, Me.Line1})
        Me.ComplianceIDHeader.DataField = "ComplianceID"
        Me.ComplianceIDHeader.Height = 0.6667!
        Me.ComplianceIDHeader.KeepTogether = True
        Me.ComplianceIDHeader.Name = "ComplianceIDHeader"
        '
        'Label5
        '
        Me.Label5.Height = 0.2083!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0417!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: justify"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Due Date: "
        Me.Label5.Top = 0.0417!
        Me.Label5.Width = 1.2083!
        '
        'lblSpecialistName
        '
        Me.lblSpecialistName.Height = 0.2083!
        Me.lblSpecialistName.HyperLink = Nothing
        Me.lblSpecialistName.Left = 4.0417!
        Me.lblSpecialistName.Name = "lblSpecialistName"
        Me.lblSpecialistName.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: justify"
        Me.lblSpecialistName.Tag = ""
        Me.lblSpecialistName.Text = "Specialist Name: "
        Me.lblSpecialistName.Top = 0.0417!
        Me.lblSpecialistName.Width = 1.2083!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.DataField = "SpecialistName"
        Me.txtSpecialistName.Height = 0.2083!
        Me.txtSpecialistName.Left = 5.2917!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = "SpecialistName"
        Me.txtSpecialistName.Top = 0.0417!
        Me.txtSpecialistName.Width = 2.1667!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "DueDate"
        Me.TextBox8.Height = 0.2083!
        Me.TextBox8.Left = 1.2917!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "DueDate"
        Me.TextBox8.Top = 0.0417!
        Me.TextBox8.Width = 1.0!
        '
        'Label7
        '
        Me.Label7.Height = 0.1667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.375!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Completion Date"
        Me.Label7.Top = 0.4583!
        Me.Label7.Width = 1.0!
        '
        'Label8
        '
        Me.Label8.Height = 0.1667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 1.4583!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Task"
        Me.Label8.Top = 0.4583!
        Me.Label8.Width = 0.9167!
        '
        'Label9
        '
        Me.Label9.Height = 0.1667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.6354!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: justify"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Memo"
        Me.Label9.Top = 0.4583!
        Me.Label9.Width = 0.9167!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.375!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.625!
        Me.Line1.Width = 7.08!
        Me.Line1.X1 = 0.375!
        Me.Line1.X2 = 7.455!
        Me.Line1.Y1 = 0.625!
        Me.Line1.Y2 = 0.625!
        '
        'ComplianceIDFooter
        '
        Me.ComplianceIDFooter.Height = 0!
        Me.ComplianceIDFooter.Name = "ComplianceIDFooter"
        Me.ComplianceIDFooter.Visible = False
        '
        'SortByLastNameHeader
        '
        Me.SortByLastNameHeader.DataField = "SortByLastName"
        Me.SortByLastNameHeader.Height = 0!
        Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
        '
        'SortByLastNameFooter
        '
        Me.SortByLastNameFooter.Height = 0!
        Me.SortByLastNameFooter.Name = "SortByLastNameFooter"
        '
        'SortByFirstNameHeader
        '
        Me.SortByFirstNameHeader.DataField = "SortByFirstName"
        Me.SortByFirstNameHeader.Height = 0!
        Me.SortByFirstNameHeader.Name = "SortByFirstNameHeader"
        '
        'SortByFirstNameFooter
        '
        Me.SortByFirstNameFooter.Height = 0!
        Me.SortByFirstNameFooter.Name = "SortByFirstNameFooter"
        '
        'ComplianceSubjectNameHeader
        '
        Me.ComplianceSubjectNameHeader.DataField = "ComplianceSubjectName"
        Me.ComplianceSubjectNameHeader.Height = 0!
        Me.ComplianceSubjectNameHeader.Name = "ComplianceSubjectNameHeader"
        '
        'ComplianceSubjectNameFooter
        '
        Me.ComplianceSubjectNameFooter.Height = 0!
        Me.ComplianceSubjectNameFooter.Name = "ComplianceSubjectNameFooter"
        '
        'DueDateHeader
        '
        Me.DueDateHeader.DataField = "DueDate"
        Me.DueDateHeader.Height = 0!
        Me.DueDateHeader.Name = "DueDateHeader"
        '
        'DueDateFooter
        '
        Me.DueDateFooter.Height = 0!
        Me.DueDateFooter.Name = "DueDateFooter"
        '
        'ComplianceReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CARERep" &
    "orts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCompliance]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.SpecialistIDHeader)
        Me.Sections.Add(Me.ComplianceSubjectNameHeader)
        Me.Sections.Add(Me.ComplianceSubjectIDHeader)
        Me.Sections.Add(Me.DueDateHeader)
        Me.Sections.Add(Me.ComplianceIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ComplianceIDFooter)
        Me.Sections.Add(Me.DueDateFooter)
        Me.Sections.Add(Me.ComplianceSubjectIDFooter)
        Me.Sections.Add(Me.ComplianceSubjectNameFooter)
        Me.Sections.Add(Me.SpecialistIDFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComplianceTask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompletionDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComplianceType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents ComplianceTask As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents CompletionDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents SpecialistIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SpecialistIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ComplianceSubjectIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents lblName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblID As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ComplianceSubjectIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ComplianceIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblSpecialistName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ComplianceIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtComplianceType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents SortByLastNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByLastNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents SortByFirstNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents SortByFirstNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ComplianceSubjectNameHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents ComplianceSubjectNameFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents DueDateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents DueDateFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
