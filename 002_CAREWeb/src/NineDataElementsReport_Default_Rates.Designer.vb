<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class NineDataElementsReport_Default_Rates
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(NineDataElementsReport_Default_Rates))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtFullTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line203 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label204 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPartTimeRate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line206 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFTRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line467 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtPTRateType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line469 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtFullTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartTimeRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFTRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPTRateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFullTimeRate, Me.Label202, Me.Line203, Me.Label204, Me.txtPartTimeRate, Me.Line206, Me.txtPaymentType, Me.txtFTRateType, Me.Line467, Me.txtPTRateType, Me.Line469, Me.txtChildName, Me.txtProviderName})
        Me.Detail1.Height = 0.1666667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtFullTimeRate
        '
        Me.txtFullTimeRate.DataField = "FullTimeRate"
        Me.txtFullTimeRate.Height = 0.1666667!
        Me.txtFullTimeRate.Left = 4.102083!
        Me.txtFullTimeRate.Name = "txtFullTimeRate"
        Me.txtFullTimeRate.OutputFormat = resources.GetString("txtFullTimeRate.OutputFormat")
        Me.txtFullTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtFullTimeRate.Tag = ""
        Me.txtFullTimeRate.Text = "FullTimeRate"
        Me.txtFullTimeRate.Top = 0.0!
        Me.txtFullTimeRate.Width = 0.4479167!
        '
        'Label202
        '
        Me.Label202.Height = 0.1666667!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 3.552083!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label202.Tag = ""
        Me.Label202.Text = "Full Time:"
        Me.Label202.Top = 0.0!
        Me.Label202.Width = 0.5104167!
        '
        'Line203
        '
        Me.Line203.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line203.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line203.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line203.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line203.Height = 0.0!
        Me.Line203.Left = 4.102083!
        Me.Line203.LineWeight = 0.0!
        Me.Line203.Name = "Line203"
        Me.Line203.Tag = ""
        Me.Line203.Top = 0.1666667!
        Me.Line203.Width = 0.447917!
        Me.Line203.X1 = 4.102083!
        Me.Line203.X2 = 4.55!
        Me.Line203.Y1 = 0.1666667!
        Me.Line203.Y2 = 0.1666667!
        '
        'Label204
        '
        Me.Label204.Height = 0.15625!
        Me.Label204.HyperLink = Nothing
        Me.Label204.Left = 5.354167!
        Me.Label204.Name = "Label204"
        Me.Label204.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label204.Tag = ""
        Me.Label204.Text = "Part Time:"
        Me.Label204.Top = 0.01041667!
        Me.Label204.Width = 0.5416667!
        '
        'txtPartTimeRate
        '
        Me.txtPartTimeRate.DataField = "PartTimeRate"
        Me.txtPartTimeRate.Height = 0.1666667!
        Me.txtPartTimeRate.Left = 5.935417!
        Me.txtPartTimeRate.Name = "txtPartTimeRate"
        Me.txtPartTimeRate.OutputFormat = resources.GetString("txtPartTimeRate.OutputFormat")
        Me.txtPartTimeRate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtPartTimeRate.Tag = ""
        Me.txtPartTimeRate.Text = "PartTimeRate"
        Me.txtPartTimeRate.Top = 0.0!
        Me.txtPartTimeRate.Width = 0.4166667!
        '
        'Line206
        '
        Me.Line206.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line206.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line206.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line206.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line206.Height = 0.0!
        Me.Line206.Left = 5.934722!
        Me.Line206.LineWeight = 0.0!
        Me.Line206.Name = "Line206"
        Me.Line206.Tag = ""
        Me.Line206.Top = 0.1666667!
        Me.Line206.Width = 0.416667!
        Me.Line206.X1 = 5.934722!
        Me.Line206.X2 = 6.351389!
        Me.Line206.Y1 = 0.1666667!
        Me.Line206.Y2 = 0.1666667!
        '
        'txtPaymentType
        '
        Me.txtPaymentType.DataField = "PaymentType"
        Me.txtPaymentType.Height = 0.1666667!
        Me.txtPaymentType.Left = 2.864583!
        Me.txtPaymentType.Name = "txtPaymentType"
        Me.txtPaymentType.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtPaymentType.Tag = ""
        Me.txtPaymentType.Text = "PaymentType"
        Me.txtPaymentType.Top = 0.0!
        Me.txtPaymentType.Width = 0.6666667!
        '
        'txtFTRateType
        '
        Me.txtFTRateType.DataField = "RateType"
        Me.txtFTRateType.Height = 0.1666667!
        Me.txtFTRateType.Left = 4.625!
        Me.txtFTRateType.Name = "txtFTRateType"
        Me.txtFTRateType.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtFTRateType.Tag = ""
        Me.txtFTRateType.Text = "RateType"
        Me.txtFTRateType.Top = 0.0!
        Me.txtFTRateType.Width = 0.6979167!
        '
        'Line467
        '
        Me.Line467.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line467.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line467.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line467.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line467.Height = 0.0!
        Me.Line467.Left = 4.625!
        Me.Line467.LineWeight = 0.0!
        Me.Line467.Name = "Line467"
        Me.Line467.Tag = ""
        Me.Line467.Top = 0.1666667!
        Me.Line467.Width = 0.645833!
        Me.Line467.X1 = 4.625!
        Me.Line467.X2 = 5.270833!
        Me.Line467.Y1 = 0.1666667!
        Me.Line467.Y2 = 0.1666667!
        '
        'txtPTRateType
        '
        Me.txtPTRateType.DataField = "RateType"
        Me.txtPTRateType.Height = 0.1666667!
        Me.txtPTRateType.Left = 6.4375!
        Me.txtPTRateType.Name = "txtPTRateType"
        Me.txtPTRateType.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.txtPTRateType.Tag = ""
        Me.txtPTRateType.Text = "RateType"
        Me.txtPTRateType.Top = 0.0!
        Me.txtPTRateType.Width = 0.6979167!
        '
        'Line469
        '
        Me.Line469.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line469.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line469.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line469.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line469.Height = 0.0!
        Me.Line469.Left = 6.4375!
        Me.Line469.LineWeight = 0.0!
        Me.Line469.Name = "Line469"
        Me.Line469.Tag = ""
        Me.Line469.Top = 0.1666667!
        Me.Line469.Width = 0.697917!
        Me.Line469.X1 = 6.4375!
        Me.Line469.X2 = 7.135417!
        Me.Line469.Y1 = 0.1666667!
        Me.Line469.Y2 = 0.1666667!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 1.791667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.041667!
        '
        'txtProviderName
        '
        Me.txtProviderName.DataField = "ProviderName"
        Me.txtProviderName.Height = 0.1666667!
        Me.txtProviderName.Left = 0.0!
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: " &
    "8pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtProviderName.Tag = ""
        Me.txtProviderName.Text = "ProviderName"
        Me.txtProviderName.Top = 0.0!
        Me.txtProviderName.Width = 1.666667!
        '
        'NineDataElementsReport_Default_Rates
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERepor" &
    "t2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptNineDataElements_Rates]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.1979!
        Me.Script = "/*Option Compare Database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option Explici*/"
        Me.Sections.Add(Me.Detail1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtFullTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPTRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtFullTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label202 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line203 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label204 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtPartTimeRate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line206 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtPaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFTRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line467 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtPTRateType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line469 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
