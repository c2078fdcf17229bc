<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST109
    Inherits GrapeCity.ActiveReports.SectionReport

    'Report overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST109))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label489 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label490 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text529 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line530 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text534 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text535 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text536 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label537 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label512 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label513 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label514 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label515 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label516 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line517 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line518 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line519 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label527 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSpecialistPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Header2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label491 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label492 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line493 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label500 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label501 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label522 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text523 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text524 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text525 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text526 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label504 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text507 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line495 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text505 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line509 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line511 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text535, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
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
        'Header1
        '
        Me.Header1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label489, Me.Label490, Me.Text529, Me.Line530, Me.Text533, Me.Text534, Me.Text535, Me.Text536, Me.Label537})
        Me.Header1.Height = 3.697917!
        Me.Header1.Name = "Header1"
        '
        'Label489
        '
        Me.Label489.Height = 3.0!
        Me.Label489.HyperLink = Nothing
        Me.Label489.Left = 0.2083333!
        Me.Label489.Name = "Label489"
        Me.Label489.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label489.Tag = ""
        Me.Label489.Text = resources.GetString("Label489.Text")
        Me.Label489.Top = 0.0!
        Me.Label489.Width = 7.416667!
        '
        'Label490
        '
        Me.Label490.Height = 0.4166667!
        Me.Label490.HyperLink = Nothing
        Me.Label490.Left = 0.2083333!
        Me.Label490.Name = "Label490"
        Me.Label490.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label490.Tag = ""
        Me.Label490.Text = resources.GetString("Label490.Text")
        Me.Label490.Top = 3.041667!
        Me.Label490.Width = 7.0625!
        '
        'Text529
        '
        Me.Text529.DataField = "DueDate"
        Me.Text529.Height = 0.1666667!
        Me.Text529.Left = 6.583!
        Me.Text529.Name = "Text529"
        Me.Text529.OutputFormat = resources.GetString("Text529.OutputFormat")
        Me.Text529.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text529.Tag = ""
        Me.Text529.Text = "DueDate"
        Me.Text529.Top = 0.28!
        Me.Text529.Width = 0.6041667!
        '
        'Line530
        '
        Me.Line530.Height = 0.0!
        Me.Line530.Left = 6.583!
        Me.Line530.LineWeight = 0.0!
        Me.Line530.Name = "Line530"
        Me.Line530.Tag = ""
        Me.Line530.Top = 0.427!
        Me.Line530.Width = 0.635417!
        Me.Line530.X1 = 6.583!
        Me.Line530.X2 = 7.218417!
        Me.Line530.Y1 = 0.427!
        Me.Line530.Y2 = 0.427!
        '
        'Text533
        '
        Me.Text533.DataField = "LicContact1"
        Me.Text533.Height = 0.1979167!
        Me.Text533.Left = 3.917!
        Me.Text533.Name = "Text533"
        Me.Text533.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.Text533.Tag = ""
        Me.Text533.Text = "LicContact1"
        Me.Text533.Top = 2.26!
        Me.Text533.Width = 2.5!
        '
        'Text534
        '
        Me.Text534.DataField = "licContact1Phone"
        Me.Text534.Height = 0.1979167!
        Me.Text534.Left = 2.750333!
        Me.Text534.Name = "Text534"
        Me.Text534.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" &
    "o-char-set: 1"
        Me.Text534.Tag = ""
        Me.Text534.Text = "=FormatField([LicContact1Phone],""PhoneNumber"")"
        Me.Text534.Top = 2.26!
        Me.Text534.Width = 1.166667!
        '
        'Text535
        '
        Me.Text535.DataField = "LicContact2"
        Me.Text535.Height = 0.1979167!
        Me.Text535.Left = 3.917!
        Me.Text535.Name = "Text535"
        Me.Text535.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.Text535.Tag = ""
        Me.Text535.Text = "LicContact2"
        Me.Text535.Top = 2.51!
        Me.Text535.Width = 2.5!
        '
        'Text536
        '
        Me.Text536.DataField = "licContact2Phone"
        Me.Text536.Height = 0.1979167!
        Me.Text536.Left = 2.750333!
        Me.Text536.Name = "Text536"
        Me.Text536.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" &
    "o-char-set: 1"
        Me.Text536.Tag = ""
        Me.Text536.Text = "=FormatField([LicContact2Phone],""PhoneNumber"")"
        Me.Text536.Top = 2.51!
        Me.Text536.Width = 1.166667!
        '
        'Label537
        '
        Me.Label537.Height = 0.15625!
        Me.Label537.HyperLink = Nothing
        Me.Label537.Left = 0.2083333!
        Me.Label537.Name = "Label537"
        Me.Label537.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
        Me.Label537.Tag = ""
        Me.Label537.Text = "Your Referrals are:"
        Me.Label537.Top = 3.541667!
        Me.Label537.Width = 2.0!
        '
        'Footer1
        '
        Me.Footer1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label512, Me.Label513, Me.Label514, Me.Label515, Me.Label516, Me.Line517, Me.Line518, Me.Line519, Me.Label527, Me.txtSpecialistPhoneNumber, Me.Text532, Me.TextBox2})
        Me.Footer1.Height = 1.051833!
        Me.Footer1.Name = "Footer1"
        '
        'Label512
        '
        Me.Label512.Height = 0.2291667!
        Me.Label512.HyperLink = Nothing
        Me.Label512.Left = 0.1666667!
        Me.Label512.Name = "Label512"
        Me.Label512.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label512.Tag = ""
        Me.Label512.Text = "Thank you."
        Me.Label512.Top = 0.08333334!
        Me.Label512.Width = 1.333333!
        '
        'Label513
        '
        Me.Label513.Height = 0.2291667!
        Me.Label513.HyperLink = Nothing
        Me.Label513.Left = 0.1666667!
        Me.Label513.Name = "Label513"
        Me.Label513.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label513.Tag = ""
        Me.Label513.Text = "Sincerely,"
        Me.Label513.Top = 0.3958333!
        Me.Label513.Width = 1.333333!
        '
        'Label514
        '
        Me.Label514.Height = 0.1354167!
        Me.Label514.HyperLink = Nothing
        Me.Label514.Left = 0.1979167!
        Me.Label514.Name = "Label514"
        Me.Label514.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label514.Tag = ""
        Me.Label514.Text = "Staff Name"
        Me.Label514.Top = 0.90625!
        Me.Label514.Width = 2.625!
        '
        'Label515
        '
        Me.Label515.Height = 0.125!
        Me.Label515.HyperLink = Nothing
        Me.Label515.Left = 3.042!
        Me.Label515.Name = "Label515"
        Me.Label515.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label515.Tag = ""
        Me.Label515.Text = "Title"
        Me.Label515.Top = 0.9170001!
        Me.Label515.Width = 2.5!
        '
        'Label516
        '
        Me.Label516.Height = 0.1458333!
        Me.Label516.HyperLink = Nothing
        Me.Label516.Left = 6.167!
        Me.Label516.Name = "Label516"
        Me.Label516.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label516.Tag = ""
        Me.Label516.Text = "Telephone #"
        Me.Label516.Top = 0.906!
        Me.Label516.Width = 0.59375!
        '
        'Line517
        '
        Me.Line517.Height = 0.0!
        Me.Line517.Left = 0.2083333!
        Me.Line517.LineWeight = 0.0!
        Me.Line517.Name = "Line517"
        Me.Line517.Tag = ""
        Me.Line517.Top = 0.8854167!
        Me.Line517.Width = 2.666667!
        Me.Line517.X1 = 0.2083333!
        Me.Line517.X2 = 2.875!
        Me.Line517.Y1 = 0.8854167!
        Me.Line517.Y2 = 0.8854167!
        '
        'Line518
        '
        Me.Line518.Height = 0.0!
        Me.Line518.Left = 3.052416!
        Me.Line518.LineWeight = 0.0!
        Me.Line518.Name = "Line518"
        Me.Line518.Tag = ""
        Me.Line518.Top = 0.8857501!
        Me.Line518.Width = 2.489584!
        Me.Line518.X1 = 3.052416!
        Me.Line518.X2 = 5.542!
        Me.Line518.Y1 = 0.8857501!
        Me.Line518.Y2 = 0.8857501!
        '
        'Line519
        '
        Me.Line519.Height = 0.0!
        Me.Line519.Left = 5.667!
        Me.Line519.LineWeight = 0.0!
        Me.Line519.Name = "Line519"
        Me.Line519.Tag = ""
        Me.Line519.Top = 0.8851666!
        Me.Line519.Width = 1.875!
        Me.Line519.X1 = 5.667!
        Me.Line519.X2 = 7.542!
        Me.Line519.Y1 = 0.8851666!
        Me.Line519.Y2 = 0.8851666!
        '
        'Label527
        '
        Me.Label527.CanGrow = False
        Me.Label527.DataField = "Specialist"
        Me.Label527.Height = 0.1666667!
        Me.Label527.Left = 0.25!
        Me.Label527.Name = "Label527"
        Me.Label527.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; white-space: nowrap; ddo-char-set: 1"
        Me.Label527.Tag = ""
        Me.Label527.Text = "=[FirstName] & "" "" & [LastName]"
        Me.Label527.Top = 0.698!
        Me.Label527.Width = 2.625!
        '
        'txtSpecialistPhoneNumber
        '
        Me.txtSpecialistPhoneNumber.DataField = "SpecialistPhone"
        Me.txtSpecialistPhoneNumber.Height = 0.1666667!
        Me.txtSpecialistPhoneNumber.Left = 5.677416!
        Me.txtSpecialistPhoneNumber.Name = "txtSpecialistPhoneNumber"
        Me.txtSpecialistPhoneNumber.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtSpecialistPhoneNumber.Tag = ""
        Me.txtSpecialistPhoneNumber.Text = "=FormatField([Phone],""PhoneNumber"")"
        Me.txtSpecialistPhoneNumber.Top = 0.6976666!
        Me.txtSpecialistPhoneNumber.Width = 0.9375!
        '
        'Text532
        '
        Me.Text532.DataField = "Extension"
        Me.Text532.Height = 0.1666667!
        Me.Text532.Left = 6.614916!
        Me.Text532.Name = "Text532"
        Me.Text532.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Text532.Tag = ""
        Me.Text532.Text = "=""Ext. "" & [Extension]"
        Me.Text532.Top = 0.6866666!
        Me.Text532.Width = 0.875!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "Title"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 3.052!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Title"
        Me.TextBox2.Top = 0.708!
        Me.TextBox2.Width = 2.49!
        '
        'Header2
        '
        Me.Header2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label491, Me.Label492, Me.Label493, Me.Label494})
        Me.Header2.Name = "Header2"
        '
        'Label491
        '
        Me.Label491.Height = 0.1979167!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 0.6666667!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label491.Tag = ""
        Me.Label491.Text = "Name"
        Me.Label491.Top = 0.0!
        Me.Label491.Width = 2.5!
        '
        'Label492
        '
        Me.Label492.Height = 0.1979167!
        Me.Label492.HyperLink = Nothing
        Me.Label492.Left = 3.333333!
        Me.Label492.Name = "Label492"
        Me.Label492.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label492.Tag = ""
        Me.Label492.Text = "Phone"
        Me.Label492.Top = 0.0!
        Me.Label492.Width = 1.166667!
        '
        'Label493
        '
        Me.Label493.Height = 0.1979167!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 4.625!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Contact Person"
        Me.Label493.Top = 0.0!
        Me.Label493.Width = 1.958333!
        '
        'Label494
        '
        Me.Label494.Height = 0.1979167!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 6.708333!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Vacancy Date"
        Me.Label494.Top = 0.0!
        Me.Label494.Width = 1.0!
        '
        'Footer2
        '
        Me.Footer2.Height = 0.0!
        Me.Footer2.Name = "Footer2"
        Me.Footer2.Visible = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line493, Me.Label500, Me.Label501, Me.Label522, Me.Text523, Me.Text524, Me.Text525, Me.Text526, Me.TextBox1})
        Me.GroupHeader1.Height = 2.63545!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Line493
        '
        Me.Line493.Height = 0.0!
        Me.Line493.Left = 1.1771!
        Me.Line493.LineWeight = 0.0!
        Me.Line493.Name = "Line493"
        Me.Line493.Tag = ""
        Me.Line493.Top = 2.4792!
        Me.Line493.Width = 2.208333!
        Me.Line493.X1 = 1.1771!
        Me.Line493.X2 = 3.385433!
        Me.Line493.Y1 = 2.4792!
        Me.Line493.Y2 = 2.4792!
        '
        'Label500
        '
        Me.Label500.Height = 0.15625!
        Me.Label500.HyperLink = Nothing
        Me.Label500.Left = 0.2396668!
        Me.Label500.Name = "Label500"
        Me.Label500.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label500.Tag = ""
        Me.Label500.Text = "RE: CalWORKs Stage 1 Referrals For Licensed Child Care"
        Me.Label500.Top = 1.979!
        Me.Label500.Width = 4.166667!
        '
        'Label501
        '
        Me.Label501.Height = 0.1666667!
        Me.Label501.HyperLink = Nothing
        Me.Label501.Left = 0.2396668!
        Me.Label501.Name = "Label501"
        Me.Label501.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label501.Tag = ""
        Me.Label501.Text = "Dear"
        Me.Label501.Top = 2.312333!
        Me.Label501.Width = 0.375!
        '
        'Label522
        '
        Me.Label522.DataField = "NOADate"
        Me.Label522.Height = 0.1666667!
        Me.Label522.Left = 0.198!
        Me.Label522.Name = "Label522"
        Me.Label522.OutputFormat = resources.GetString("Label522.OutputFormat")
        Me.Label522.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.Label522.Tag = ""
        Me.Label522.Text = "NOADate"
        Me.Label522.Top = 0.479!
        Me.Label522.Width = 0.6666667!
        '
        'Text523
        '
        Me.Text523.CanGrow = False
        Me.Text523.DataField = "FamilyName"
        Me.Text523.Height = 0.1666667!
        Me.Text523.Left = 0.198!
        Me.Text523.Name = "Text523"
        Me.Text523.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.Text523.Tag = ""
        Me.Text523.Text = "=[Primaryfirstname] & "" "" & [PrimaryLastname] & "" "" & [CaseNumber] & ""-"" & [PI" &
    "D]"
        Me.Text523.Top = 0.979!
        Me.Text523.Width = 2.604167!
        '
        'Text524
        '
        Me.Text524.CanGrow = False
        Me.Text524.DataField = "StreetAddress"
        Me.Text524.Height = 0.1666667!
        Me.Text524.Left = 0.198!
        Me.Text524.Name = "Text524"
        Me.Text524.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.Text524.Tag = ""
        Me.Text524.Text = "=[Address1] & "" "" & [Address2]"
        Me.Text524.Top = 1.156083!
        Me.Text524.Width = 2.604167!
        '
        'Text525
        '
        Me.Text525.CanGrow = False
        Me.Text525.DataField = "CityStateZip"
        Me.Text525.Height = 0.1666667!
        Me.Text525.Left = 0.198!
        Me.Text525.Name = "Text525"
        Me.Text525.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.Text525.Tag = ""
        Me.Text525.Text = "=[City] & "" "" & [State] & "" "" & [ZipCode]"
        Me.Text525.Top = 1.32275!
        Me.Text525.Width = 2.604167!
        '
        'Text526
        '
        Me.Text526.CanGrow = False
        Me.Text526.DataField = "Dear"
        Me.Text526.Height = 0.1666667!
        Me.Text526.Left = 0.6875833!
        Me.Text526.Name = "Text526"
        Me.Text526.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1"
        Me.Text526.Tag = ""
        Me.Text526.Text = "=[Primaryfirstname] & "" "" & [PrimaryLastname]"
        Me.Text526.Top = 2.312333!
        Me.Text526.Width = 2.21875!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "LogoFile"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 6.614567!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: #33CCCC; color: Black; font-size: 8pt; font-weight: bold; text-" &
    "align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "LogoFile"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Visible = False
        Me.TextBox1.Width = 0.6666667!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2})
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PrintAtBottom = True
        '
        'Label2
        '
        Me.Label2.Height = 0.1667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.167!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "ST1-09 (CalWORKs Stage 1 Referrals For Licensed Child Care) "
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 3.8646!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label504, Me.Text507, Me.Line495, Me.Text505, Me.Line506, Me.Label508, Me.Line509, Me.Label510, Me.Line511})
        Me.GroupHeader2.DataField = "CounterID"
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label504
        '
        Me.Label504.CanGrow = False
        Me.Label504.DataField = "ProviderName"
        Me.Label504.Height = 0.1979167!
        Me.Label504.Left = 0.6668327!
        Me.Label504.Name = "Label504"
        Me.Label504.Style = "color: Black; font-weight: normal; text-align: center; white-space: nowrap; ddo-c" &
    "har-set: 1"
        Me.Label504.Tag = ""
        Me.Label504.Text = "ProviderName"
        Me.Label504.Top = 0.0155!
        Me.Label504.Width = 2.5!
        '
        'Text507
        '
        Me.Text507.DataField = "PhoneNumber"
        Me.Text507.Height = 0.1979167!
        Me.Text507.Left = 3.333166!
        Me.Text507.Name = "Text507"
        Me.Text507.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Text507.Tag = ""
        Me.Text507.Text = "=FormatField([PhoneNumber],""PhoneNumber"")"
        Me.Text507.Top = 0.0155!
        Me.Text507.Width = 1.166667!
        '
        'Line495
        '
        Me.Line495.Height = 0.0!
        Me.Line495.Left = 0.6671662!
        Me.Line495.LineWeight = 0.0!
        Me.Line495.Name = "Line495"
        Me.Line495.Tag = ""
        Me.Line495.Top = 0.2345!
        Me.Line495.Width = 2.5!
        Me.Line495.X1 = 0.6671662!
        Me.Line495.X2 = 3.167166!
        Me.Line495.Y1 = 0.2345!
        Me.Line495.Y2 = 0.2345!
        '
        'Text505
        '
        Me.Text505.DataField = "CounterID"
        Me.Text505.Height = 0.1979167!
        Me.Text505.Left = 0.2918327!
        Me.Text505.Name = "Text505"
        Me.Text505.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.Text505.Tag = ""
        Me.Text505.Text = "=[CounterID] & """""
        Me.Text505.Top = 0.0155!
        Me.Text505.Width = 0.2916667!
        '
        'Line506
        '
        Me.Line506.Height = 0.0!
        Me.Line506.Left = 3.333166!
        Me.Line506.LineWeight = 0.0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 0.2345!
        Me.Line506.Width = 1.208334!
        Me.Line506.X1 = 3.333166!
        Me.Line506.X2 = 4.5415!
        Me.Line506.Y1 = 0.2345!
        Me.Line506.Y2 = 0.2345!
        '
        'Label508
        '
        Me.Label508.CanGrow = False
        Me.Label508.DataField = "ContactName"
        Me.Label508.Height = 0.1979167!
        Me.Label508.Left = 4.625166!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-weight: normal; text-align: center; white-space: nowrap; ddo-c" &
    "har-set: 1"
        Me.Label508.Tag = ""
        Me.Label508.Text = "ContactName"
        Me.Label508.Top = 0.0155!
        Me.Label508.Width = 1.958333!
        '
        'Line509
        '
        Me.Line509.Height = 0.0!
        Me.Line509.Left = 4.708167!
        Me.Line509.LineWeight = 0.0!
        Me.Line509.Name = "Line509"
        Me.Line509.Tag = ""
        Me.Line509.Top = 0.2345!
        Me.Line509.Width = 1.875!
        Me.Line509.X1 = 4.708167!
        Me.Line509.X2 = 6.583167!
        Me.Line509.Y1 = 0.2345!
        Me.Line509.Y2 = 0.2345!
        '
        'Label510
        '
        Me.Label510.DataField = "VacancyDate"
        Me.Label510.Height = 0.1979167!
        Me.Label510.Left = 6.708167!
        Me.Label510.Name = "Label510"
        Me.Label510.OutputFormat = resources.GetString("Label510.OutputFormat")
        Me.Label510.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label510.Tag = ""
        Me.Label510.Text = "VacancyDate"
        Me.Label510.Top = 0.0155!
        Me.Label510.Width = 1.0!
        '
        'Line511
        '
        Me.Line511.Height = 0.0!
        Me.Line511.Left = 6.708167!
        Me.Line511.LineWeight = 0.0!
        Me.Line511.Name = "Line511"
        Me.Line511.Tag = ""
        Me.Line511.Top = 0.2345!
        Me.Line511.Width = 0.999999!
        Me.Line511.X1 = 6.708167!
        Me.Line511.X2 = 7.708166!
        Me.Line511.Y1 = 0.2345!
        Me.Line511.Y2 = 0.2345!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'FamilyNOAReport_DALLAFEN_TALREVAN_ST109
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jsmith\Documents\CARERepo" &
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST109]"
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
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label490, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text529, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text535, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label537, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label513, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label514, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label515, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label516, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label522, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text523, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text526, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label504, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text507, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text505, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Header1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Footer1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Header2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Footer2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label489 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label490 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text529 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line530 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text533 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text534 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text535 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text536 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label537 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label491 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label492 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label493 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label494 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label512 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label513 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label514 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label515 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label516 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line517 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line518 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line519 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label527 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSpecialistPhoneNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text532 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Line493 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label500 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label501 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label522 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text523 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text524 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text525 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text526 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Label504 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text507 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line495 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text505 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line506 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label508 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line509 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label510 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line511 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
