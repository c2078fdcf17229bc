''' <summary>
''' Prints one Detail row per record of qrptCertificate_CoPay, so the section's height fixes each
''' line's spacing on the page.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class CertificateReport_CoPay
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' InitializeComponent must run first; until it does, the controls and the data source are
    ''' unset.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds nothing to the base disposal; the disposing flag is passed through unchanged.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CertificateReport_CoPay))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Text15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text15, Me.Text16, Me.Text17, Me.Text18, Me.txtRateType, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Line26, Me.Line27, Me.Line28, Me.Line29, Me.Line30})
        Me.Detail.Height = 0.1666667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Text15
        '
        Me.Text15.DataField = "FullTimeRate"
        Me.Text15.Height = 0.15625!
        Me.Text15.Left = 3.0!
        Me.Text15.Name = "Text15"
        Me.Text15.OutputFormat = resources.GetString("Text15.OutputFormat")
        Me.Text15.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Text15.Tag = ""
        Me.Text15.Text = "FullTimeRate"
        Me.Text15.Top = 0!
        Me.Text15.Width = 0.5833333!
        '
        'Text16
        '
        Me.Text16.DataField = "PartTimeRate"
        Me.Text16.Height = 0.15625!
        Me.Text16.Left = 4.291667!
        Me.Text16.Name = "Text16"
        Me.Text16.OutputFormat = resources.GetString("Text16.OutputFormat")
        Me.Text16.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Text16.Tag = ""
        Me.Text16.Text = "PartTimeRate"
        Me.Text16.Top = 0!
        Me.Text16.Width = 0.625!
        '
        'Text17
        '
        Me.Text17.DataField = "FullTimeCoPay"
        Me.Text17.Height = 0.15625!
        Me.Text17.Left = 5.75!
        Me.Text17.Name = "Text17"
        Me.Text17.OutputFormat = resources.GetString("Text17.OutputFormat")
        Me.Text17.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Text17.Tag = ""
        Me.Text17.Text = "FullTimeCoPay"
        Me.Text17.Top = 0!
        Me.Text17.Width = 0.625!
        '
        'Text18
        '
        Me.Text18.DataField = "PartTimeCoPay"
        Me.Text18.Height = 0.15625!
        Me.Text18.Left = 6.802083!
        Me.Text18.Name = "Text18"
        Me.Text18.OutputFormat = resources.GetString("Text18.OutputFormat")
        Me.Text18.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Text18.Tag = ""
        Me.Text18.Text = "PartTimeCoPay"
        Me.Text18.Top = 0!
        Me.Text18.Width = 0.5729167!
        '
        'txtRateType
        '
        Me.txtRateType.DataField = "PaymentRateType"
        Me.txtRateType.Height = 0.15625!
        Me.txtRateType.Left = 0.4166667!
        Me.txtRateType.Name = "txtRateType"
        Me.txtRateType.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtRateType.Tag = ""
        Me.txtRateType.Text = "PaymentRateType"
        Me.txtRateType.Top = 0!
        Me.txtRateType.Width = 1.427083!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "For the"
        Me.Label20.Top = 0!
        Me.Label20.Width = 0.4166667!
        '
        'Label21
        '
        Me.Label21.Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 1.833333!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label21.Tag = ""
        Me.Label21.Text = " Rate Type at FT Rate "
        Me.Label21.Top = 0!
        Me.Label21.Width = 1.177083!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.583333!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = " and PT Rate "
        Me.Label22.Top = 0!
        Me.Label22.Width = 0.7083333!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 4.916667!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = " a co-pay of FT "
        Me.Label23.Top = 0!
        Me.Label23.Width = 0.8333333!
        '
        'Label24
        '
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 6.375!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = " and PT"
        Me.Label24.Top = 0!
        Me.Label24.Width = 0.4270833!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 7.375!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = "applies."
        Me.Label25.Top = 0!
        Me.Label25.Width = 0.4583333!
        '
        'Line26
        '
        Me.Line26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line26.Height = 0!
        Me.Line26.Left = 0.4166667!
        Me.Line26.LineWeight = 0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 0.1666667!
        Me.Line26.Width = 1.427083!
        Me.Line26.X1 = 0.4166667!
        Me.Line26.X2 = 1.84375!
        Me.Line26.Y1 = 0.1666667!
        Me.Line26.Y2 = 0.1666667!
        '
        'Line27
        '
        Me.Line27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line27.Height = 0!
        Me.Line27.Left = 3.0!
        Me.Line27.LineWeight = 0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 0.1666667!
        Me.Line27.Width = 0.583333!
        Me.Line27.X1 = 3.0!
        Me.Line27.X2 = 3.583333!
        Me.Line27.Y1 = 0.1666667!
        Me.Line27.Y2 = 0.1666667!
        '
        'Line28
        '
        Me.Line28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line28.Height = 0!
        Me.Line28.Left = 4.291667!
        Me.Line28.LineWeight = 0!
        Me.Line28.Name = "Line28"
        Me.Line28.Tag = ""
        Me.Line28.Top = 0.1666667!
        Me.Line28.Width = 0.625!
        Me.Line28.X1 = 4.291667!
        Me.Line28.X2 = 4.916667!
        Me.Line28.Y1 = 0.1666667!
        Me.Line28.Y2 = 0.1666667!
        '
        'Line29
        '
        Me.Line29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line29.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line29.Height = 0!
        Me.Line29.Left = 5.75!
        Me.Line29.LineWeight = 0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 0.1666667!
        Me.Line29.Width = 0.625!
        Me.Line29.X1 = 5.75!
        Me.Line29.X2 = 6.375!
        Me.Line29.Y1 = 0.1666667!
        Me.Line29.Y2 = 0.1666667!
        '
        'Line30
        '
        Me.Line30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line30.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line30.Height = 0!
        Me.Line30.Left = 6.791667!
        Me.Line30.LineWeight = 0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 0.1666667!
        Me.Line30.Width = 0.583333!
        Me.Line30.X1 = 6.791667!
        Me.Line30.X2 = 7.375!
        Me.Line30.Y1 = 0.1666667!
        Me.Line30.Y2 = 0.1666667!
        '
        'CertificateReport_CoPay
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReports2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCertificate_CoPay]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; f" &
            "ont-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Text15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Each value box shares its Left and Width with a Line drawn at the Detail's bottom edge,
    ''' forming an underlined blank; move both together.
    ''' </summary>
    Friend WithEvents Text15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label22 ends at 3.583333 + 0.7083333 ≈ 4.291667, which is this box's Left, so labels and
    ''' boxes sit end to end along the line; widening one piece shifts every later piece.
    ''' </summary>
    Friend WithEvents Text16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Unlike the four rate and co-pay boxes, it has no OutputFormat, so PaymentRateType prints as
    ''' the raw field value, starting where Label20's 0.4166667 width ends.
    ''' </summary>
    Friend WithEvents txtRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Labels are 0.1666667 tall, the full Detail height, while the value boxes are only 0.15625.
    ''' </summary>
    Friend WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Each Line has zero Height and equal Y1 and Y2, so it is horizontal; its Top, Y1 and Y2 must
    ''' follow any change to Detail.Height, because the section cannot grow.
    ''' </summary>
    Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
