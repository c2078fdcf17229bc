<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class EESDD9600ReportSpanish_IncomeSource
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EESDD9600ReportSpanish_IncomeSource))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCA = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOC = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOT = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHV = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFS = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label35, Me.txtSP, Me.Label0, Me.Label5, Me.Label7, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label17, Me.Label19, Me.Label21, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.txtEM, Me.txtCS, Me.txtCA, Me.txtOC, Me.txtOT, Me.txtHV, Me.txtFS})
        Me.Detail1.Height = 0.9165834!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label35
        '
        Me.Label35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label35.Height = 0.262!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = ""
        Me.Label35.Top = 0.65!
        Me.Label35.Width = 0.5!
        '
        'txtSP
        '
        Me.txtSP.DataField = "SP"
        Me.txtSP.Height = 0.158!
        Me.txtSP.Left = 0.125!
        Me.txtSP.Name = "txtSP"
        Me.txtSP.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        Me.txtSP.Tag = "Source=SP"
        Me.txtSP.Text = "SP"
        Me.txtSP.Top = 0.6916667!
        Me.txtSP.Width = 0.25!
        '
        'Label0
        '
        Me.Label0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Height = 0.208!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = ""
        Me.Label0.Top = 0!
        Me.Label0.Width = 0.5!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.2!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = ""
        Me.Label5.Top = 0.208!
        Me.Label5.Width = 0.5!
        '
        'Label7
        '
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 0.242!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = ""
        Me.Label7.Top = 0.408!
        Me.Label7.Width = 0.5!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.208!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.5!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Empleo, incluyendo empleo por cuenta propia"
        Me.Label11.Top = 0!
        Me.Label11.Width = 3.708333!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.2!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.5!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = "Manutención de hijos"
        Me.Label12.Top = 0.208!
        Me.Label12.Width = 3.708333!
        '
        'Label13
        '
        Me.Label13.Border.BottomColor = System.Drawing.Color.White
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.LeftColor = System.Drawing.Color.White
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightColor = System.Drawing.Color.White
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopColor = System.Drawing.Color.White
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.2416667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.5!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: Black; color: White; font-size: 7pt; font-weight: normal; text-" & _
    "align: left; ddo-char-set: 1"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Efectivo u otro tipo de asistencia bajo el Título IV de la Ley del Seguro Social " & _
    "(TANF)"
        Me.Label13.Top = 0.408!
        Me.Label13.Width = 3.708333!
        '
        'Label14
        '
        Me.Label14.Border.BottomColor = System.Drawing.Color.White
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftColor = System.Drawing.Color.White
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightColor = System.Drawing.Color.White
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopColor = System.Drawing.Color.White
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.262!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.5!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: Black; color: White; font-size: 7pt; font-weight: normal; text-" & _
    "align: left; ddo-char-set: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Programas para extranjeros y familias con ambos padres sólo para el estado destin" & _
    "ados a beneficiarios de CalWORKs"
        Me.Label14.Top = 0.65!
        Me.Label14.Width = 3.708333!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.208!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.208333!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = ""
        Me.Label15.Top = 0!
        Me.Label15.Width = 0.5!
        '
        'Label17
        '
        Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label17.Height = 0.2!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.208333!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = ""
        Me.Label17.Top = 0.208!
        Me.Label17.Width = 0.5!
        '
        'Label19
        '
        Me.Label19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Height = 0.242!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 4.208333!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: bold; text-a" & _
    "lign: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = ""
        Me.Label19.Top = 0.408!
        Me.Label19.Width = 0.5!
        '
        'Label21
        '
        Me.Label21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label21.Height = 0.262!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 4.208333!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = ""
        Me.Label21.Top = 0.65!
        Me.Label21.Width = 0.5!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.208!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.708333!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Otros programas federales de ingresos en efectivo (como SSI)"
        Me.Label23.Top = 0!
        Me.Label23.Width = 3.291667!
        '
        'Label24
        '
        Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label24.Height = 0.262!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.708333!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" & _
    ": 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Otra"
        Me.Label24.Top = 0.65!
        Me.Label24.Width = 3.291667!
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.2!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 4.708333!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Vale o asistencia en efectivo para vivienda"
        Me.Label25.Top = 0.208!
        Me.Label25.Width = 3.291667!
        '
        'Label26
        '
        Me.Label26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.2416667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 4.708333!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "background-color: Silver; color: Black; font-size: 7pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Asistencia bajo la Ley de Cupones de Alimentos (Food Stamps Act) de 1977"
        Me.Label26.Top = 0.408!
        Me.Label26.Width = 3.291667!
        '
        'txtEM
        '
        Me.txtEM.DataField = "EM"
        Me.txtEM.Height = 0.142!
        Me.txtEM.Left = 0.125!
        Me.txtEM.Name = "txtEM"
        Me.txtEM.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: center; ddo-char-set: 1"
        Me.txtEM.Tag = "Source=EM"
        Me.txtEM.Text = "EM"
        Me.txtEM.Top = 0.04166667!
        Me.txtEM.Width = 0.25!
        '
        'txtCS
        '
        Me.txtCS.DataField = "CS"
        Me.txtCS.Height = 0.159!
        Me.txtCS.Left = 0.125!
        Me.txtCS.Name = "txtCS"
        Me.txtCS.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
    "t: 1"
        Me.txtCS.Tag = "Source=CS"
        Me.txtCS.Text = "CS"
        Me.txtCS.Top = 0.224!
        Me.txtCS.Width = 0.25!
        '
        'txtCA
        '
        Me.txtCA.DataField = "CA"
        Me.txtCA.Height = 0.167!
        Me.txtCA.Left = 0.125!
        Me.txtCA.Name = "txtCA"
        Me.txtCA.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
    "t: 1"
        Me.txtCA.Tag = "Source=CA"
        Me.txtCA.Text = "CA"
        Me.txtCA.Top = 0.4496667!
        Me.txtCA.Width = 0.25!
        '
        'txtOC
        '
        Me.txtOC.DataField = "OC"
        Me.txtOC.Height = 0.142!
        Me.txtOC.Left = 4.333333!
        Me.txtOC.Name = "txtOC"
        Me.txtOC.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: center; ddo-char-set: 1"
        Me.txtOC.Tag = "Source=OC"
        Me.txtOC.Text = "OC"
        Me.txtOC.Top = 0.04166667!
        Me.txtOC.Width = 0.25!
        '
        'txtOT
        '
        Me.txtOT.DataField = "OT"
        Me.txtOT.Height = 0.158!
        Me.txtOT.Left = 4.333333!
        Me.txtOT.Name = "txtOT"
        Me.txtOT.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" & _
    "t: 1"
        Me.txtOT.Tag = "Source=OT"
        Me.txtOT.Text = "OT"
        Me.txtOT.Top = 0.6916667!
        Me.txtOT.Width = 0.25!
        '
        'txtHV
        '
        Me.txtHV.DataField = "HV"
        Me.txtHV.Height = 0.133!
        Me.txtHV.Left = 4.333333!
        Me.txtHV.Name = "txtHV"
        Me.txtHV.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: center; ddo-char-set: 1"
        Me.txtHV.Tag = "Source=HV"
        Me.txtHV.Text = "HV"
        Me.txtHV.Top = 0.2496666!
        Me.txtHV.Width = 0.25!
        '
        'txtFS
        '
        Me.txtFS.DataField = "FS"
        Me.txtFS.Height = 0.167!
        Me.txtFS.Left = 4.333333!
        Me.txtFS.Name = "txtFS"
        Me.txtFS.Style = "background-color: Silver; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: center; ddo-char-set: 1"
        Me.txtFS.Tag = "Source=FS"
        Me.txtFS.Text = "FS"
        Me.txtFS.Top = 0.4496667!
        Me.txtFS.Width = 0.25!
        '
        'EESDD9600ReportSpanish_IncomeSource
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Documents and Settings\reportdev\D" & _
    "esktop\CARE2003_512.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCD9600_IncomeSource]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.010417!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" & _
                    "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtSP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtEM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtCA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtOC As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtOT As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHV As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
