<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ProviderNOAReport_Template
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ProviderNOAReport_Template))
        Dim ChildDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtProviderNOATemplateID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNOATemplateID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTemplateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTemplateType = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOAText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblNOAText = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpanish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSpanish = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtNOATerm = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCertificate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRequestForDocumentation = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Text12 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Text13 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtProviderNOATemplateID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNOATemplateID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTemplateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTemplateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNOAText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOATerm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRequestForDocumentation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderNOATemplateID, Me.lblNOATemplateID, Me.txtTemplateType, Me.lblTemplateType, Me.txtNOAText, Me.lblNOAText, Me.txtSpanish, Me.lblSpanish, Me.txtNOA, Me.Label18, Me.txtNOATerm, Me.Label20, Me.txtCertificate, Me.Label22, Me.txtRequestForDocumentation, Me.Label24})
        Me.Detail1.Height = 2.583333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtProviderNOATemplateID
        '
        Me.txtProviderNOATemplateID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderNOATemplateID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderNOATemplateID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderNOATemplateID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProviderNOATemplateID.DataField = "ProviderNOATemplateID"
        Me.txtProviderNOATemplateID.Height = 0.2083333!
        Me.txtProviderNOATemplateID.Left = 0.125!
        Me.txtProviderNOATemplateID.Name = "txtProviderNOATemplateID"
        Me.txtProviderNOATemplateID.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtProviderNOATemplateID.Tag = ""
        Me.txtProviderNOATemplateID.Text = "ProviderNOATemplateID"
        Me.txtProviderNOATemplateID.Top = 0.2916667!
        Me.txtProviderNOATemplateID.Width = 2.125!
        '
        'lblNOATemplateID
        '
        Me.lblNOATemplateID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOATemplateID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOATemplateID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOATemplateID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOATemplateID.Height = 0.2083333!
        Me.lblNOATemplateID.HyperLink = Nothing
        Me.lblNOATemplateID.Left = 0.125!
        Me.lblNOATemplateID.Name = "lblNOATemplateID"
        Me.lblNOATemplateID.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.lblNOATemplateID.Tag = ""
        Me.lblNOATemplateID.Text = "Provider NOA Template ID"
        Me.lblNOATemplateID.Top = 0.08333334!
        Me.lblNOATemplateID.Width = 2.125!
        '
        'txtTemplateType
        '
        Me.txtTemplateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTemplateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTemplateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTemplateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTemplateType.DataField = "TemplateType"
        Me.txtTemplateType.Height = 0.25!
        Me.txtTemplateType.Left = 0.125!
        Me.txtTemplateType.Name = "txtTemplateType"
        Me.txtTemplateType.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtTemplateType.Tag = ""
        Me.txtTemplateType.Text = "TemplateType"
        Me.txtTemplateType.Top = 0.7083333!
        Me.txtTemplateType.Width = 6.25!
        '
        'lblTemplateType
        '
        Me.lblTemplateType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTemplateType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTemplateType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTemplateType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTemplateType.Height = 0.2083333!
        Me.lblTemplateType.HyperLink = Nothing
        Me.lblTemplateType.Left = 0.125!
        Me.lblTemplateType.Name = "lblTemplateType"
        Me.lblTemplateType.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.lblTemplateType.Tag = ""
        Me.lblTemplateType.Text = "Template Type"
        Me.lblTemplateType.Top = 0.5!
        Me.lblTemplateType.Width = 6.25!
        '
        'txtNOAText
        '
        Me.txtNOAText.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOAText.DataField = "NOAText"
        Me.txtNOAText.Height = 0.5416667!
        Me.txtNOAText.Left = 0.125!
        Me.txtNOAText.Name = "txtNOAText"
        Me.txtNOAText.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtNOAText.Tag = ""
        Me.txtNOAText.Text = "NOAText"
        Me.txtNOAText.Top = 1.166667!
        Me.txtNOAText.Width = 6.25!
        '
        'lblNOAText
        '
        Me.lblNOAText.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOAText.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOAText.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOAText.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblNOAText.Height = 0.2083333!
        Me.lblNOAText.HyperLink = Nothing
        Me.lblNOAText.Left = 0.125!
        Me.lblNOAText.Name = "lblNOAText"
        Me.lblNOAText.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.lblNOAText.Tag = ""
        Me.lblNOAText.Text = "NOA Text"
        Me.lblNOAText.Top = 0.9583333!
        Me.lblNOAText.Width = 6.25!
        '
        'txtSpanish
        '
        Me.txtSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpanish.Height = 0.2083333!
        Me.txtSpanish.Left = 0.125!
        Me.txtSpanish.Name = "txtSpanish"
        Me.txtSpanish.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtSpanish.Tag = ""
        Me.txtSpanish.Text = "=IIf([Spanish]=-1,""Yes"",""No"")"
        Me.txtSpanish.Top = 1.916667!
        Me.txtSpanish.Width = 6.25!
        '
        'lblSpanish
        '
        Me.lblSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSpanish.Height = 0.2083333!
        Me.lblSpanish.HyperLink = Nothing
        Me.lblSpanish.Left = 0.125!
        Me.lblSpanish.Name = "lblSpanish"
        Me.lblSpanish.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.lblSpanish.Tag = ""
        Me.lblSpanish.Text = "Spanish"
        Me.lblSpanish.Top = 1.708333!
        Me.lblSpanish.Width = 6.25!
        '
        'txtNOA
        '
        Me.txtNOA.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOA.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOA.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOA.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOA.Height = 0.2083333!
        Me.txtNOA.Left = 2.25!
        Me.txtNOA.Name = "txtNOA"
        Me.txtNOA.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtNOA.Tag = ""
        Me.txtNOA.Text = "=IIf([NOA]=-1,""Yes"",""No"")"
        Me.txtNOA.Top = 0.2916667!
        Me.txtNOA.Width = 0.7708333!
        '
        'Label18
        '
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Height = 0.2083333!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.25!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label18.Tag = ""
        Me.Label18.Text = "NOA"
        Me.Label18.Top = 0.08333334!
        Me.Label18.Width = 0.7708333!
        '
        'txtNOATerm
        '
        Me.txtNOATerm.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOATerm.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOATerm.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOATerm.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNOATerm.Height = 0.2083333!
        Me.txtNOATerm.Left = 3.020833!
        Me.txtNOATerm.Name = "txtNOATerm"
        Me.txtNOATerm.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtNOATerm.Tag = ""
        Me.txtNOATerm.Text = "=IIf([NOATermination]=-1,""Yes"",""No"")"
        Me.txtNOATerm.Top = 0.2916667!
        Me.txtNOATerm.Width = 1.104167!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.2083333!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.020833!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "NOA Term"
        Me.Label20.Top = 0.08333334!
        Me.Label20.Width = 1.104167!
        '
        'txtCertificate
        '
        Me.txtCertificate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertificate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertificate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertificate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCertificate.Height = 0.2083333!
        Me.txtCertificate.Left = 4.125!
        Me.txtCertificate.Name = "txtCertificate"
        Me.txtCertificate.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtCertificate.Tag = ""
        Me.txtCertificate.Text = "=IIf([Certificate]=-1,""Yes"",""No"")"
        Me.txtCertificate.Top = 0.2916667!
        Me.txtCertificate.Width = 0.9375!
        '
        'Label22
        '
        Me.Label22.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label22.Height = 0.2083333!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.125!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Certificate"
        Me.Label22.Top = 0.08333334!
        Me.Label22.Width = 0.9375!
        '
        'txtRequestForDocumentation
        '
        Me.txtRequestForDocumentation.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRequestForDocumentation.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRequestForDocumentation.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRequestForDocumentation.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtRequestForDocumentation.Height = 0.2083333!
        Me.txtRequestForDocumentation.Left = 5.0625!
        Me.txtRequestForDocumentation.Name = "txtRequestForDocumentation"
        Me.txtRequestForDocumentation.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtRequestForDocumentation.Tag = ""
        Me.txtRequestForDocumentation.Text = "=IIf([RequestForDocumentation]=-1,""Yes"",""No"")"
        Me.txtRequestForDocumentation.Top = 0.2916667!
        Me.txtRequestForDocumentation.Width = 1.3125!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.2083333!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.0625!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Request for Doc"
        Me.Label24.Top = 0.08333334!
        Me.Label24.Width = 1.3125!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text12, Me.Text13, Me.Line16})
        Me.PageFooter.Height = 0.75!
        Me.PageFooter.Name = "PageFooter"
        '
        'Text12
        '
        Me.Text12.Height = 0.1666667!
        Me.Text12.Left = 0!
        Me.Text12.Name = "Text12"
        Me.Text12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Text12.Tag = ""
        Me.Text12.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.Text12.Top = 0.08333334!
        Me.Text12.Width = 3.166667!
        '
        'Text13
        '
        Me.Text13.Height = 0.1666667!
        Me.Text13.Left = 3.25!
        Me.Text13.Name = "Text13"
        Me.Text13.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: right"
        Me.Text13.Tag = ""
        Me.Text13.FormatString = "Page {PageNumber} of {PageCount}"
        Me.Text13.Top = 0.08333334!
        Me.Text13.Width = 3.166667!
        '
        'Line16
        '
        Me.Line16.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line16.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line16.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line16.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0!
        Me.Line16.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 0!
        Me.Line16.Width = 6.5!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 6.5!
        Me.Line16.Y1 = 0!
        Me.Line16.Y2 = 0!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line14, Me.Line15})
        Me.ReportHeader.Height = 0.75!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0.08333334!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 24" &
    "pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Provider NOA Template Report"
        Me.lblTitle.Top = 0.04166667!
        Me.lblTitle.Width = 6.333333!
        '
        'Line14
        '
        Me.Line14.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line14.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line14.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line14.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.08333334!
        Me.Line14.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line14.LineWeight = 2.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 0.5!
        Me.Line14.Width = 6.416667!
        Me.Line14.X1 = 0.08333334!
        Me.Line14.X2 = 6.5!
        Me.Line14.Y1 = 0.5!
        Me.Line14.Y2 = 0.5!
        '
        'Line15
        '
        Me.Line15.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line15.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line15.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line15.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.08333334!
        Me.Line15.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line15.LineWeight = 2.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 0.5416667!
        Me.Line15.Width = 6.416667!
        Me.Line15.X1 = 0.08333334!
        Me.Line15.X2 = 6.5!
        Me.Line15.Y1 = 0.5416667!
        Me.Line15.Y2 = 0.5416667!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'ProviderNOAReport_Template
        '
        Me.MasterReport = False
        ChildDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18p1).mdb"
        ChildDataSource1.SQL = "Select * from [qrptProviderNOATemplate]"
        Me.DataSource = ChildDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explicit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Close()" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    DoCmd.Restore" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End " &
    "Sub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Private Sub Report_Open(Cancel As Integer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    " &
    "DoCmd.Maximize" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "End Su*/"
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-si" &
            "ze: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtProviderNOATemplateID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNOATemplateID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTemplateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTemplateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNOAText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOATerm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertificate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRequestForDocumentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtProviderNOATemplateID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblNOATemplateID As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtTemplateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblTemplateType As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtNOAText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblNOAText As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSpanish As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblSpanish As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtNOA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtNOATerm As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtCertificate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtRequestForDocumentation As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents Text12 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Friend WithEvents Text13 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Friend WithEvents Line16 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
