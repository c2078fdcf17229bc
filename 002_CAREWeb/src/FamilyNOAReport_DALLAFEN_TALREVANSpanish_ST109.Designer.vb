Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST109
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST109))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label490 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label533 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text529 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line530 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text533 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text534 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text538 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text539 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label491 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label492 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label494 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label512 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label513 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label514 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label515 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label516 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line517 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line518 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line519 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label527 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label528 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text532 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label436 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line495 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label504 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text505 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text507 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label508 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line509 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label510 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line511 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.Label490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text507, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Header1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label490, Me.Label533, Me.Text529, Me.Line530, Me.Text533, Me.Text534, Me.Text538, Me.Text539, Me.Label541})
        Me.Header1.Height = 3.78125!
        Me.Header1.Name = "Header1"
        '
        'Label490
        '
        Me.Label490.Height = 0.5208333!
        Me.Label490.HyperLink = Nothing
        Me.Label490.Left = 0.04166668!
        Me.Label490.Name = "Label490"
        Me.Label490.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label490.Tag = ""
        Me.Label490.Text = resources.GetString("Label490.Text")
        Me.Label490.Top = 3.0625!
        Me.Label490.Width = 7.791667!
        '
        'Label533
        '
        Me.Label533.Height = 2.5!
        Me.Label533.HyperLink = Nothing
        Me.Label533.Left = 0.0!
        Me.Label533.Name = "Label533"
        Me.Label533.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label533.Tag = ""
        Me.Label533.Text = resources.GetString("Label533.Text")
        Me.Label533.Top = 0.0!
        Me.Label533.Width = 7.75!
        '
        'Text529
        '
        Me.Text529.DataField = "DueDate"
        Me.Text529.Height = 0.1666667!
        Me.Text529.Left = 1.0!
        Me.Text529.Name = "Text529"
        Me.Text529.OutputFormat = resources.GetString("Text529.OutputFormat")
        Me.Text529.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text529.Tag = ""
        Me.Text529.Text = "DueDate"
        Me.Text529.Top = 0.3958333!
        Me.Text529.Width = 0.6041667!
        '
        'Line530
        '
        Me.Line530.Height = 0.0!
        Me.Line530.Left = 1.010417!
        Me.Line530.LineWeight = 0.0!
        Me.Line530.Name = "Line530"
        Me.Line530.Tag = ""
        Me.Line530.Top = 0.5520833!
        Me.Line530.Width = 0.604166!
        Me.Line530.X1 = 1.010417!
        Me.Line530.X2 = 1.614583!
        Me.Line530.Y1 = 0.5520833!
        Me.Line530.Y2 = 0.5520833!
        '
        'Text533
        '
        Me.Text533.DataField = "LicContact1"
        Me.Text533.Height = 0.1979167!
        Me.Text533.Left = 3.916667!
        Me.Text533.Name = "Text533"
        Me.Text533.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.Text533.Tag = ""
        Me.Text533.Text = "LicContact1"
        Me.Text533.Top = 2.323!
        Me.Text533.Width = 2.5!
        '
        'Text534
        '
        Me.Text534.DataField = "LicContact1Phone"
        Me.Text534.Height = 0.1979167!
        Me.Text534.Left = 2.75!
        Me.Text534.Name = "Text534"
        Me.Text534.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" &
    "o-char-set: 1"
        Me.Text534.Tag = ""
        Me.Text534.Text = "=FormatField([LicContact1Phone],""PhoneNumber"")"
        Me.Text534.Top = 2.323!
        Me.Text534.Width = 1.166667!
        '
        'Text538
        '
        Me.Text538.DataField = "LicContact2"
        Me.Text538.Height = 0.1979167!
        Me.Text538.Left = 3.916667!
        Me.Text538.Name = "Text538"
        Me.Text538.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd" &
    "o-char-set: 1"
        Me.Text538.Tag = ""
        Me.Text538.Text = "LicContact2"
        Me.Text538.Top = 2.573!
        Me.Text538.Width = 2.5!
        '
        'Text539
        '
        Me.Text539.DataField = "LicContact2Phone"
        Me.Text539.Height = 0.1979167!
        Me.Text539.Left = 2.75!
        Me.Text539.Name = "Text539"
        Me.Text539.Style = "background-color: White; color: Black; font-weight: normal; text-align: right; dd" &
    "o-char-set: 1"
        Me.Text539.Tag = ""
        Me.Text539.Text = "=FormatField([LicContact2Phone],""PhoneNumber"")"
        Me.Text539.Top = 2.573!
        Me.Text539.Width = 1.166667!
        '
        'Label541
        '
        Me.Label541.Height = 0.15625!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 0.04166668!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline"
        Me.Label541.Tag = ""
        Me.Label541.Text = "Sus Referencias son:"
        Me.Label541.Top = 3.625!
        Me.Label541.Width = 1.541667!
        '
        'Footer1
        '
        Me.Footer1.Height = 0.0!
        Me.Footer1.Name = "Footer1"
        Me.Footer1.Visible = False
        '
        'Header2
        '
        Me.Header2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label491, Me.Label492, Me.Label493, Me.Label494})
        Me.Header2.Name = "Header2"
        '
        'Label491
        '
        Me.Label491.Height = 0.1875!
        Me.Label491.HyperLink = Nothing
        Me.Label491.Left = 0.6298611!
        Me.Label491.Name = "Label491"
        Me.Label491.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label491.Tag = ""
        Me.Label491.Text = "Nombre"
        Me.Label491.Top = 0.0!
        Me.Label491.Width = 2.333333!
        '
        'Label492
        '
        Me.Label492.Height = 0.2083333!
        Me.Label492.HyperLink = Nothing
        Me.Label492.Left = 3.083333!
        Me.Label492.Name = "Label492"
        Me.Label492.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label492.Tag = ""
        Me.Label492.Text = "Teléfono"
        Me.Label492.Top = 0.0!
        Me.Label492.Width = 1.333333!
        '
        'Label493
        '
        Me.Label493.Height = 0.2083333!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 4.541667!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label493.Tag = ""
        Me.Label493.Text = "Persona para Contactar"
        Me.Label493.Top = 0.0!
        Me.Label493.Width = 2.166667!
        '
        'Label494
        '
        Me.Label494.Height = 0.21875!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 6.833333!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label494.Tag = ""
        Me.Label494.Text = "Fecha Vacante"
        Me.Label494.Top = 0.0!
        Me.Label494.Width = 1.041667!
        '
        'Footer2
        '
        Me.Footer2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label512, Me.Label513, Me.Label514, Me.Label515, Me.Label516, Me.Line517, Me.Line518, Me.Line519, Me.Label527, Me.Label528, Me.Text532, Me.TextBox2})
        Me.Footer2.Height = 0.9479167!
        Me.Footer2.Name = "Footer2"
        '
        'Label512
        '
        Me.Label512.Height = 0.2291667!
        Me.Label512.HyperLink = Nothing
        Me.Label512.Left = 0.0!
        Me.Label512.Name = "Label512"
        Me.Label512.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label512.Tag = ""
        Me.Label512.Text = "Gracias."
        Me.Label512.Top = 0.03125!
        Me.Label512.Width = 1.333333!
        '
        'Label513
        '
        Me.Label513.Height = 0.2291667!
        Me.Label513.HyperLink = Nothing
        Me.Label513.Left = 0.0!
        Me.Label513.Name = "Label513"
        Me.Label513.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label513.Tag = ""
        Me.Label513.Text = "Sinceramente,"
        Me.Label513.Top = 0.3645833!
        Me.Label513.Width = 1.333333!
        '
        'Label514
        '
        Me.Label514.Height = 0.1354167!
        Me.Label514.HyperLink = Nothing
        Me.Label514.Left = 0.08333334!
        Me.Label514.Name = "Label514"
        Me.Label514.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label514.Tag = ""
        Me.Label514.Text = "Staff Name"
        Me.Label514.Top = 0.8125!
        Me.Label514.Width = 2.625!
        '
        'Label515
        '
        Me.Label515.Height = 0.125!
        Me.Label515.HyperLink = Nothing
        Me.Label515.Left = 2.927083!
        Me.Label515.Name = "Label515"
        Me.Label515.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label515.Tag = ""
        Me.Label515.Text = "Title"
        Me.Label515.Top = 0.7916667!
        Me.Label515.Width = 2.5!
        '
        'Label516
        '
        Me.Label516.Height = 0.1458333!
        Me.Label516.HyperLink = Nothing
        Me.Label516.Left = 6.052083!
        Me.Label516.Name = "Label516"
        Me.Label516.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label516.Tag = ""
        Me.Label516.Text = "Telephone #"
        Me.Label516.Top = 0.7916667!
        Me.Label516.Width = 0.59375!
        '
        'Line517
        '
        Me.Line517.Height = 0.0!
        Me.Line517.Left = 0.09375!
        Me.Line517.LineWeight = 0.0!
        Me.Line517.Name = "Line517"
        Me.Line517.Tag = ""
        Me.Line517.Top = 0.76!
        Me.Line517.Width = 2.666667!
        Me.Line517.X1 = 0.09375!
        Me.Line517.X2 = 2.760417!
        Me.Line517.Y1 = 0.76!
        Me.Line517.Y2 = 0.76!
        '
        'Line518
        '
        Me.Line518.Height = 0.0!
        Me.Line518.Left = 2.9375!
        Me.Line518.LineWeight = 0.0!
        Me.Line518.Name = "Line518"
        Me.Line518.Tag = ""
        Me.Line518.Top = 0.7604167!
        Me.Line518.Width = 2.489583!
        Me.Line518.X1 = 2.9375!
        Me.Line518.X2 = 5.427083!
        Me.Line518.Y1 = 0.7604167!
        Me.Line518.Y2 = 0.7604167!
        '
        'Line519
        '
        Me.Line519.Height = 0.0!
        Me.Line519.Left = 5.552083!
        Me.Line519.LineWeight = 0.0!
        Me.Line519.Name = "Line519"
        Me.Line519.Tag = ""
        Me.Line519.Top = 0.76!
        Me.Line519.Width = 1.875!
        Me.Line519.X1 = 5.552083!
        Me.Line519.X2 = 7.427083!
        Me.Line519.Y1 = 0.76!
        Me.Line519.Y2 = 0.76!
        '
        'Label527
        '
        Me.Label527.CanGrow = False
        Me.Label527.DataField = "Specialist"
        Me.Label527.Height = 0.1666667!
        Me.Label527.Left = 0.135!
        Me.Label527.Name = "Label527"
        Me.Label527.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label527.Tag = ""
        Me.Label527.Text = "=[FirstName] & "" "" & [LastName]"
        Me.Label527.Top = 0.575!
        Me.Label527.Width = 2.625!
        '
        'Label528
        '
        Me.Label528.CanGrow = False
        Me.Label528.DataField = "SpecialistPhone"
        Me.Label528.Height = 0.1666667!
        Me.Label528.Left = 5.5625!
        Me.Label528.Name = "Label528"
        Me.Label528.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Label528.Tag = ""
        Me.Label528.Text = "=FormatField([Phone],""PhoneNumber"")"
        Me.Label528.Top = 0.5833333!
        Me.Label528.Width = 0.9375!
        '
        'Text532
        '
        Me.Text532.DataField = "Extension"
        Me.Text532.Height = 0.1666667!
        Me.Text532.Left = 6.5!
        Me.Text532.Name = "Text532"
        Me.Text532.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text532.Tag = ""
        Me.Text532.Text = "=""Ext. "" & [Extension]"
        Me.Text532.Top = 0.5833333!
        Me.Text532.Width = 0.875!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "Title"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 2.947!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Title"
        Me.TextBox2.Top = 0.575!
        Me.TextBox2.Width = 2.49!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line1, Me.Label1, Me.Label2, Me.TextBox1, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6})
        Me.GroupHeader1.Height = 2.614834!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.7708333!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.614834!
        Me.Line1.Width = 2.208334!
        Me.Line1.X1 = 0.7708333!
        Me.Line1.X2 = 2.979167!
        Me.Line1.Y1 = 2.614834!
        Me.Line1.Y2 = 2.614834!
        '
        'Label1
        '
        Me.Label1.Height = 0.1770833!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "RE: CalWORKs Stage 1 Referencias de Cuidado Infantil con Licencia"
        Me.Label1.Top = 1.969!
        Me.Label1.Width = 4.5!
        '
        'Label2
        '
        Me.Label2.Height = 0.1770833!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Estimado(a)"
        Me.Label2.Top = 2.427334!
        Me.Label2.Width = 0.75!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "NOADate"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "NOADate"
        Me.TextBox1.Top = 0.719!
        Me.TextBox1.Width = 0.6666667!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "FamilyName"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 0.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "=[Primaryfirstname] & "" "" & [PrimaryLastname] & "" "" & [CaseNumber] & ""-"" & [P" &
    "ID]"
        Me.TextBox3.Top = 1.177333!
        Me.TextBox3.Width = 2.666667!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.DataField = "Address"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 0.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "=[Address1] & "" "" & [Address2]"
        Me.TextBox4.Top = 1.344!
        Me.TextBox4.Width = 2.666667!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "CityStateZip"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 0.0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "=[City] & "" "" & [State] & "" "" & [ZipCode]"
        Me.TextBox5.Top = 1.510667!
        Me.TextBox5.Width = 2.666667!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "PrimaryName"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 0.8020833!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "=[Primaryfirstname] & "" "" & [PrimaryLastname]"
        Me.TextBox6.Top = 2.427334!
        Me.TextBox6.Width = 2.21875!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label436})
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PrintAtBottom = True
        '
        'Label436
        '
        Me.Label436.Height = 0.1667!
        Me.Label436.HyperLink = Nothing
        Me.Label436.Left = 0.182!
        Me.Label436.Name = "Label436"
        Me.Label436.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label436.Tag = ""
        Me.Label436.Text = "ST1-09 Spanish (CalWORKs Stage 1 Referrals For Licensed Child Care) "
        Me.Label436.Top = 0.083!
        Me.Label436.Width = 4.5!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line495, Me.Label504, Me.Text505, Me.Line506, Me.Text507, Me.Label508, Me.Line509, Me.Label510, Me.Line511})
        Me.GroupHeader2.DataField = "CounterID"
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Line495
        '
        Me.Line495.Height = 0.0!
        Me.Line495.Left = 0.5572917!
        Me.Line495.LineWeight = 0.0!
        Me.Line495.Name = "Line495"
        Me.Line495.Tag = ""
        Me.Line495.Top = 0.2291666!
        Me.Line495.Width = 2.354166!
        Me.Line495.X1 = 0.5572917!
        Me.Line495.X2 = 2.911458!
        Me.Line495.Y1 = 0.2291666!
        Me.Line495.Y2 = 0.2291666!
        '
        'Label504
        '
        Me.Label504.CanGrow = False
        Me.Label504.DataField = "ProviderName"
        Me.Label504.Height = 0.1979167!
        Me.Label504.Left = 0.5572917!
        Me.Label504.Name = "Label504"
        Me.Label504.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.Label504.Tag = ""
        Me.Label504.Text = "ProviderName"
        Me.Label504.Top = 0.02083337!
        Me.Label504.Width = 2.333333!
        '
        'Text505
        '
        Me.Text505.DataField = "CounterID"
        Me.Text505.Height = 0.1979167!
        Me.Text505.Left = 0.1822917!
        Me.Text505.Name = "Text505"
        Me.Text505.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.Text505.Tag = ""
        Me.Text505.Text = "=[CounterID] & "".""" 
        Me.Text505.Top = 0.02083337!
        Me.Text505.Width = 0.2916667!
        '
        'Line506
        '
        Me.Line506.Height = 0.0!
        Me.Line506.Left = 3.015625!
        Me.Line506.LineWeight = 0.0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 0.2291666!
        Me.Line506.Width = 1.333333!
        Me.Line506.X1 = 3.015625!
        Me.Line506.X2 = 4.348958!
        Me.Line506.Y1 = 0.2291666!
        Me.Line506.Y2 = 0.2291666!
        '
        'Text507
        '
        Me.Text507.CanGrow = False
        Me.Text507.DataField = "PhoneNumber"
        Me.Text507.Height = 0.1979167!
        Me.Text507.Left = 3.015625!
        Me.Text507.Name = "Text507"
        Me.Text507.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.Text507.Tag = ""
        Me.Text507.Text = "=FormatField([PhoneNumber],""PhoneNumber"")"
        Me.Text507.Top = 0.02083337!
        Me.Text507.Width = 1.333333!
        '
        'Label508
        '
        Me.Label508.CanGrow = False
        Me.Label508.DataField = "ContactName"
        Me.Label508.Height = 0.1979167!
        Me.Label508.Left = 4.473958!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.Label508.Tag = ""
        Me.Label508.Text = "ContactName"
        Me.Label508.Top = 0.02083337!
        Me.Label508.Width = 2.166667!
        '
        'Line509
        '
        Me.Line509.Height = 0.0!
        Me.Line509.Left = 4.473958!
        Me.Line509.LineWeight = 0.0!
        Me.Line509.Name = "Line509"
        Me.Line509.Tag = ""
        Me.Line509.Top = 0.2291666!
        Me.Line509.Width = 2.1875!
        Me.Line509.X1 = 4.473958!
        Me.Line509.X2 = 6.661458!
        Me.Line509.Y1 = 0.2291666!
        Me.Line509.Y2 = 0.2291666!
        '
        'Label510
        '
        Me.Label510.DataField = "VacancyDate"
        Me.Label510.Height = 0.1979167!
        Me.Label510.Left = 6.765625!
        Me.Label510.Name = "Label510"
        Me.Label510.OutputFormat = resources.GetString("Label510.OutputFormat")
        Me.Label510.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; d" &
    "do-char-set: 1"
        Me.Label510.Tag = ""
        Me.Label510.Text = "VacancyDate"
        Me.Label510.Top = 0.02083337!
        Me.Label510.Width = 1.041667!
        '
        'Line511
        '
        Me.Line511.Height = 0.0!
        Me.Line511.Left = 6.776042!
        Me.Line511.LineWeight = 0.0!
        Me.Line511.Name = "Line511"
        Me.Line511.Tag = ""
        Me.Line511.Top = 0.2291666!
        Me.Line511.Width = 1.041666!
        Me.Line511.X1 = 6.776042!
        Me.Line511.X2 = 7.817708!
        Me.Line511.Y1 = 0.2291666!
        Me.Line511.Y2 = 0.2291666!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST109
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label490, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text529, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text538, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label512, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label513, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label514, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label515, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label516, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label527, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label528, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label436, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label504, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text505, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text507, System.ComponentModel.ISupportInitialize).EndInit()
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
    Private WithEvents Label490 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label533 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text529 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line530 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text533 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text534 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text538 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text539 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label541 As GrapeCity.ActiveReports.SectionReportModel.Label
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
    Private WithEvents Label528 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text532 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label436 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Line495 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label504 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text505 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line506 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Text507 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label508 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line509 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label510 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line511 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
