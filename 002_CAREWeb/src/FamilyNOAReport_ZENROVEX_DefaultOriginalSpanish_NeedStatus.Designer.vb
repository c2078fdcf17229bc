<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class FamilyNOAReport_ZENROVEX_DefaultOriginalSpanish_NeedStatus
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Dispose overrides the dispose method for the data environment.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultOriginalSpanish_NeedStatus))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line47 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line51 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Line4, Me.Line6, Me.Line8, Me.Line12, Me.Line21, Me.Text23, Me.Text25, Me.Label27, Me.Label28, Me.Text30, Me.Text31, Me.Text39, Me.Text40, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Line47, Me.Line51})
        Me.Detail1.Height = 1.166667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "A. Tipo de necesidad:"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 6.083333!
        '
        'Label2
        '
        Me.Label2.Height = 0.1458333!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.083333!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Marque la respuesta apropiada abajo con una A o B para padres/guardián (arriba) o " &
    "C para niño."
        Me.Label2.Top = 0.0!
        Me.Label2.Width = 4.385417!
        '
        'Line4
        '
        Me.Line4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line4.Height = 0.9583333!
        Me.Line4.Left = 0.5833333!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.2083333!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 0.5833333!
        Me.Line4.X2 = 0.5833333!
        Me.Line4.Y1 = 0.2083333!
        Me.Line4.Y2 = 1.166667!
        '
        'Line6
        '
        Me.Line6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line6.Height = 0.9583333!
        Me.Line6.Left = 1.875!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.2083333!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 1.875!
        Me.Line6.X2 = 1.875!
        Me.Line6.Y1 = 0.2083333!
        Me.Line6.Y2 = 1.166667!
        '
        'Line8
        '
        Me.Line8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 2.291667!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.2083333!
        Me.Line8.Width = 1.0!
        Me.Line8.X1 = 2.291667!
        Me.Line8.X2 = 3.291667!
        Me.Line8.Y1 = 0.2083333!
        Me.Line8.Y2 = 0.2083333!
        '
        'Line12
        '
        Me.Line12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line12.Height = 0.9583333!
        Me.Line12.Left = 2.458333!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 0.2083333!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 2.458333!
        Me.Line12.X2 = 2.458333!
        Me.Line12.Y1 = 0.2083333!
        Me.Line12.Y2 = 1.166667!
        '
        'Line21
        '
        Me.Line21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 0.0!
        Me.Line21.LineWeight = 0.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 0.6458333!
        Me.Line21.Width = 6.083333!
        Me.Line21.X1 = 0.0!
        Me.Line21.X2 = 6.083333!
        Me.Line21.Y1 = 0.6458333!
        Me.Line21.Y2 = 0.6458333!
        '
        'Text23
        '
        Me.Text23.DataField = "ProtectiveServices"
        Me.Text23.Height = 0.25!
        Me.Text23.Left = 0.0!
        Me.Text23.Name = "Text23"
        Me.Text23.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text23.Tag = "Source=PS"
        Me.Text23.Text = "ProtectiveServices"
        Me.Text23.Top = 0.2916667!
        Me.Text23.Width = 0.5833333!
        '
        'Text25
        '
        Me.Text25.DataField = "Homeless"
        Me.Text25.Height = 0.25!
        Me.Text25.Left = 4.0!
        Me.Text25.Name = "Text25"
        Me.Text25.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text25.Tag = "Source=HL"
        Me.Text25.Text = "Homeless"
        Me.Text25.Top = 0.8125!
        Me.Text25.Width = 0.5833333!
        '
        'Label27
        '
        Me.Label27.Height = 0.15625!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.625!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Servicios de Protección"
        Me.Label27.Top = 0.3333333!
        Me.Label27.Width = 1.208333!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.625!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Activamente buscando  casa"
        Me.Label28.Top = 0.8541667!
        Me.Label28.Width = 1.291667!
        '
        'Text30
        '
        Me.Text30.DataField = "Incapacitated"
        Me.Text30.Height = 0.25!
        Me.Text30.Left = 0.0!
        Me.Text30.Name = "Text30"
        Me.Text30.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text30.Tag = "Source=FPI"
        Me.Text30.Text = "Incapacitated"
        Me.Text30.Top = 0.8125!
        Me.Text30.Width = 0.5833333!
        '
        'Text31
        '
        Me.Text31.DataField = "Training"
        Me.Text31.Height = 0.25!
        Me.Text31.Left = 1.875!
        Me.Text31.Name = "Text31"
        Me.Text31.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text31.Tag = "Source=FPT"
        Me.Text31.Text = "Training"
        Me.Text31.Top = 0.8125!
        Me.Text31.Width = 0.5833333!
        '
        'Text39
        '
        Me.Text39.DataField = "Working"
        Me.Text39.Height = 0.25!
        Me.Text39.Left = 1.875!
        Me.Text39.Name = "Text39"
        Me.Text39.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text39.Tag = "Source=MPE"
        Me.Text39.Text = "Working"
        Me.Text39.Top = 0.2916667!
        Me.Text39.Width = 0.5833333!
        '
        'Text40
        '
        Me.Text40.DataField = "SeekingEmp"
        Me.Text40.Height = 0.2916667!
        Me.Text40.Left = 4.0!
        Me.Text40.Name = "Text40"
        Me.Text40.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-a" &
    "lign: center"
        Me.Text40.Tag = "Source=MPSE"
        Me.Text40.Text = "SeekingEmp"
        Me.Text40.Top = 0.2916667!
        Me.Text40.Width = 0.5833333!
        '
        'Label43
        '
        Me.Label43.Height = 0.15625!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.625!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Incapacitado"
        Me.Label43.Top = 0.8541667!
        Me.Label43.Width = 1.208333!
        '
        'Label44
        '
        Me.Label44.Height = 0.15625!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 2.5!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Educación o Entrenamiento"
        Me.Label44.Top = 0.8541667!
        Me.Label44.Width = 1.25!
        '
        'Label45
        '
        Me.Label45.Height = 0.1666667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.5!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Trabajando"
        Me.Label45.Top = 0.3333333!
        Me.Label45.Width = 1.25!
        '
        'Label46
        '
        Me.Label46.Height = 0.25!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 4.625!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label46.Tag = ""
        Me.Label46.Text = "Activamente buscando empleo"
        Me.Label46.Top = 0.3333333!
        Me.Label46.Width = 1.291667!
        '
        'Line47
        '
        Me.Line47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line47.Height = 0.9583333!
        Me.Line47.Left = 4.0!
        Me.Line47.LineWeight = 0.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Tag = ""
        Me.Line47.Top = 0.2083333!
        Me.Line47.Width = 0.0!
        Me.Line47.X1 = 4.0!
        Me.Line47.X2 = 4.0!
        Me.Line47.Y1 = 0.2083333!
        Me.Line47.Y2 = 1.166667!
        '
        'Line51
        '
        Me.Line51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line51.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line51.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line51.Height = 0.9583333!
        Me.Line51.Left = 4.583333!
        Me.Line51.LineWeight = 0.0!
        Me.Line51.Name = "Line51"
        Me.Line51.Tag = ""
        Me.Line51.Top = 0.2083333!
        Me.Line51.Width = 0.0!
        Me.Line51.X1 = 4.583333!
        Me.Line51.X2 = 4.583333!
        Me.Line51.Y1 = 0.2083333!
        Me.Line51.Y2 = 1.166667!
        '
        'FamilyNOAReport_ZENROVEX_DefaultOriginalSpanish_NeedStatus
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_NeedStatus]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1" &
            "0pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Text23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line47 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line51 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
