<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AttendanceHistoryReport__ProviderPayment_Calculation
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AttendanceHistoryReport__ProviderPayment_Calculation))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label17, Me.Label22, Me.Label15, Me.Label16, Me.Label18, Me.Label20, Me.Label23, Me.Label24, Me.Label25, Me.Line6, Me.Line12, Me.Line13, Me.Line14, Me.Line22, Me.Line29, Me.Line30, Me.Line31, Me.Shape5})
        Me.Detail.Height = 0.231!
        Me.Detail.Name = "Detail"
        '
        'Label22
        '
        Me.Label22.DataField = "CareTime"
        Me.Label22.Height = 0.2309999!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 5.004334!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "Care Time"
        Me.Label22.Top = 0.0110001!
        Me.Label22.Width = 0.8723333!
        '
        'Shape5
        '
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 0.231!
        Me.Shape5.Left = 0!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Tag = ""
        Me.Shape5.Top = 0.004000247!
        Me.Shape5.Width = 7.975333!
        '
        'Label17
        '
        Me.Label17.DataField = "StartDate"
        Me.Label17.Height = 0.2309999!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.02800011!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Start Date"
        Me.Label17.Top = 1.192093E-07!
        Me.Label17.Width = 0.9343333!
        '
        'Label15
        '
        Me.Label15.DataField = "PayWho"
        Me.Label15.Height = 0.2309999!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.952333!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Payee"
        Me.Label15.Top = 1.192093E-07!
        Me.Label15.Width = 0.817!
        '
        'Label16
        '
        Me.Label16.DataField = "StopDate"
        Me.Label16.Height = 0.2309999!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.018333!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Stop Date"
        Me.Label16.Top = 0.0110001!
        Me.Label16.Width = 0.934!
        '
        'Label18
        '
        Me.Label18.DataField = "RateType"
        Me.Label18.Height = 0.2309999!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 4.090334!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label18.Tag = ""
        Me.Label18.Text = "Rate Type"
        Me.Label18.Top = 0.0110001!
        Me.Label18.Width = 0.881!
        '
        'Label20
        '
        Me.Label20.DataField = "Total"
        Me.Label20.Height = 0.231!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 7.212333!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Total"
        Me.Label20.Top = 0.0110001!
        Me.Label20.Width = 0.6869998!
        '
        'Label23
        '
        Me.Label23.DataField = "PaymentType"
        Me.Label23.Height = 0.2309999!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 2.769333!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Payment Type"
        Me.Label23.Top = 0.0110001!
        Me.Label23.Width = 1.219333!
        '
        'Label24
        '
        Me.Label24.DataField = "Rate"
        Me.Label24.Height = 0.2309999!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 5.876333!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Rate"
        Me.Label24.Top = 0.0110001!
        Me.Label24.Width = 0.739!
        '
        'Label25
        '
        Me.Label25.DataField = "Units"
        Me.Label25.Height = 0.2309999!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 6.615335!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Units"
        Me.Label25.Top = 0.0110001!
        Me.Label25.Width = 0.5970001!
        '
        'Line6
        '
        Me.Line6.Height = 0.2310001!
        Me.Line6.Left = 7.21!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.01100004!
        Me.Line6.Width = 0!
        Me.Line6.X1 = 7.21!
        Me.Line6.X2 = 7.21!
        Me.Line6.Y1 = 0.2420001!
        Me.Line6.Y2 = 0.01100004!
        '
        'Line12
        '
        Me.Line12.Height = 0.2310001!
        Me.Line12.Left = 5.875!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 5.875!
        Me.Line12.X2 = 5.875!
        Me.Line12.Y1 = 0.2310001!
        Me.Line12.Y2 = 0!
        '
        'Line13
        '
        Me.Line13.Height = 0.231!
        Me.Line13.Left = 5.02!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.004000068!
        Me.Line13.Width = 0!
        Me.Line13.X1 = 5.02!
        Me.Line13.X2 = 5.02!
        Me.Line13.Y1 = 0.2350001!
        Me.Line13.Y2 = 0.004000068!
        '
        'Line14
        '
        Me.Line14.Height = 0.2310001!
        Me.Line14.Left = 1.95!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.01099998!
        Me.Line14.Width = 0!
        Me.Line14.X1 = 1.95!
        Me.Line14.X2 = 1.95!
        Me.Line14.Y1 = 0.2420001!
        Me.Line14.Y2 = 0.01099998!
        '
        'Line22
        '
        Me.Line22.Height = 0.2310001!
        Me.Line22.Left = 6.62!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 0!
        Me.Line22.Width = 0!
        Me.Line22.X1 = 6.62!
        Me.Line22.X2 = 6.62!
        Me.Line22.Y1 = 0.2310001!
        Me.Line22.Y2 = 0!
        '
        'Line29
        '
        Me.Line29.Height = 0.231!
        Me.Line29.Left = 4.09!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 1.788139E-07!
        Me.Line29.Width = 0!
        Me.Line29.X1 = 4.09!
        Me.Line29.X2 = 4.09!
        Me.Line29.Y1 = 0.2310002!
        Me.Line29.Y2 = 1.788139E-07!
        '
        'Line30
        '
        Me.Line30.Height = 0.2310002!
        Me.Line30.Left = 0.96!
        Me.Line30.LineWeight = 1.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 0!
        Me.Line30.Width = 0!
        Me.Line30.X1 = 0.96!
        Me.Line30.X2 = 0.96!
        Me.Line30.Y1 = 0.2310002!
        Me.Line30.Y2 = 0!
        '
        'Line31
        '
        Me.Line31.Height = 0.2310001!
        Me.Line31.Left = 2.77!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 0.01099998!
        Me.Line31.Width = 0!
        Me.Line31.X1 = 2.77!
        Me.Line31.X2 = 2.77!
        Me.Line31.Y1 = 0.2420001!
        Me.Line31.Y2 = 0.01099998!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'AttendanceHistoryReport__ProviderPayment_Calculation
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.033333!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Shape5 As GrapeCity.ActiveReports.SectionReportModel.Shape
End Class
