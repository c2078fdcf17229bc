<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST116

    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer. 
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST116))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.txtLogoFile = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label256 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text273 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text281 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text282 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text283 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label297 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text293 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BodyText = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.BodyText3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label299 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text276 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label300 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label301 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label250 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line306 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line307 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line308 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtAgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BodyText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BodyText3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtLogoFile})
        Me.PageHeader.Height = 1.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtLogoFile
        '
        Me.txtLogoFile.DataField = "LogoFile"
        Me.txtLogoFile.Height = 0.2083333!
        Me.txtLogoFile.Left = 6.0!
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Style = "background-color: Navy; color: Yellow; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.txtLogoFile.Tag = ""
        Me.txtLogoFile.Text = "LogoFile"
        Me.txtLogoFile.Top = 0.3333333!
        Me.txtLogoFile.Visible = False
        Me.txtLogoFile.Width = 0.7083333!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label70, Me.Label256, Me.Label264, Me.Text273, Me.Text281, Me.Text282, Me.Text283, Me.Label297, Me.Text293, Me.BodyText, Me.BodyText3, Me.Label299, Me.Text276, Me.Label300, Me.Label301, Me.Label250, Me.Line306, Me.Line307, Me.Line308, Me.txtAgencyPhone})
        Me.Detail1.Height = 7.125!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Label70
        '
        Me.Label70.Height = 0.1979167!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.04166667!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Estimado(a)"
        Me.Label70.Top = 3.208333!
        Me.Label70.Width = 0.7916667!
        '
        'Label256
        '
        Me.Label256.Height = 0.1666667!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 5.6875!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label256.Tag = ""
        Me.Label256.Text = "Telephone #"
        Me.Label256.Top = 6.875!
        Me.Label256.Width = 0.75!
        '
        'Label264
        '
        Me.Label264.Height = 0.1979167!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.04166667!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "RE: Inelegibilidad para Cuidado Infantil de CaWORKs"
        Me.Label264.Top = 2.666667!
        Me.Label264.Width = 3.03125!
        '
        'Text273
        '
        Me.Text273.DataField = "NOADate"
        Me.Text273.Height = 0.1458333!
        Me.Text273.Left = 0.04166667!
        Me.Text273.Name = "Text273"
        Me.Text273.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" &
    "ign: left"
        Me.Text273.Tag = ""
        Me.Text273.Text = "NOADate"
        Me.Text273.Top = 0.8645833!
        Me.Text273.Width = 0.9166667!
        '
        'Text281
        '
        Me.Text281.DataField = "FamilyName"
        Me.Text281.Height = 0.1666667!
        Me.Text281.Left = 0.8333333!
        Me.Text281.Name = "Text281"
        Me.Text281.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" &
    "ign: left"
        Me.Text281.Tag = ""
        Me.Text281.Text = "FamilyName"
        Me.Text281.Top = 3.208333!
        Me.Text281.Width = 2.604167!
        '
        'Text282
        '
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1458333!
        Me.Text282.Left = 0.04166667!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" &
    "ign: left"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 1.958333!
        Me.Text282.Width = 2.958333!
        '
        'Text283
        '
        Me.Text283.Height = 0.1458333!
        Me.Text283.Left = 0.04166667!
        Me.Text283.Name = "Text283"
        Me.Text283.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" &
    "ign: left"
        Me.Text283.Tag = ""
        Me.Text283.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.Text283.Top = 2.125!
        Me.Text283.Width = 2.958333!
        '
        'Label297
        '
        Me.Label297.Height = 0.1666667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 3.479167!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label297.Tag = ""
        Me.Label297.Text = "Title"
        Me.Label297.Top = 6.875!
        Me.Label297.Width = 0.75!
        '
        'Text293
        '
        Me.Text293.Height = 0.1458333!
        Me.Text293.Left = 0.04166667!
        Me.Text293.Name = "Text293"
        Me.Text293.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" &
    "ign: left"
        Me.Text293.Tag = ""
        Me.Text293.Text = "=[FamilyName]+', '+[CaseNumber]"
        Me.Text293.Top = 1.791667!
        Me.Text293.Width = 2.958333!
        '
        'BodyText
        '
        Me.BodyText.DataField = "BodyText1"
        Me.BodyText.Height = 0.625!
        Me.BodyText.Left = 0.04166667!
        Me.BodyText.Name = "BodyText"
        Me.BodyText.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" &
    "ign: left"
        Me.BodyText.Tag = ""
        Me.BodyText.Text = "BodyText1"
        Me.BodyText.Top = 3.541667!
        Me.BodyText.Width = 6.833333!
        '
        'BodyText3
        '
        Me.BodyText3.DataField = "BodyText3"
        Me.BodyText3.Height = 0.4479167!
        Me.BodyText3.Left = 0.04166667!
        Me.BodyText3.Name = "BodyText3"
        Me.BodyText3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" &
    "ign: left"
        Me.BodyText3.Tag = ""
        Me.BodyText3.Text = "BodyText3"
        Me.BodyText3.Top = 4.875!
        Me.BodyText3.Width = 6.833333!
        '
        'Label299
        '
        Me.Label299.Height = 0.4791667!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 0.04166667!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label299.Tag = ""
        Me.Label299.Text = resources.GetString("Label299.Text")
        Me.Label299.Top = 4.291667!
        Me.Label299.Width = 6.833333!
        '
        'Text276
        '
        Me.Text276.DataField = "SpecialistName"
        Me.Text276.Height = 0.1666667!
        Me.Text276.Left = 0.08333334!
        Me.Text276.Name = "Text276"
        Me.Text276.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" &
    "ign: left"
        Me.Text276.Tag = ""
        Me.Text276.Text = "SpecialistName"
        Me.Text276.Top = 6.708333!
        Me.Text276.Width = 2.208333!
        '
        'Label300
        '
        Me.Label300.Height = 0.1666667!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.04166667!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Gracias."
        Me.Label300.Top = 5.75!
        Me.Label300.Width = 0.9166667!
        '
        'Label301
        '
        Me.Label301.Height = 0.1666667!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.04166667!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Sinceramente,"
        Me.Label301.Top = 6.208333!
        Me.Label301.Width = 0.9166667!
        '
        'Label250
        '
        Me.Label250.Height = 0.1666667!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 0.75!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label250.Tag = ""
        Me.Label250.Text = "Staff Name"
        Me.Label250.Top = 6.875!
        Me.Label250.Width = 0.75!
        '
        'Line306
        '
        Me.Line306.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line306.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line306.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line306.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line306.Height = 0.0!
        Me.Line306.Left = 0.04166667!
        Me.Line306.LineWeight = 0.0!
        Me.Line306.Name = "Line306"
        Me.Line306.Tag = ""
        Me.Line306.Top = 6.875!
        Me.Line306.Width = 2.458333!
        Me.Line306.X1 = 0.04166667!
        Me.Line306.X2 = 2.5!
        Me.Line306.Y1 = 6.875!
        Me.Line306.Y2 = 6.875!
        '
        'Line307
        '
        Me.Line307.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line307.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line307.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line307.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line307.Height = 0.0!
        Me.Line307.Left = 2.729167!
        Me.Line307.LineWeight = 0.0!
        Me.Line307.Name = "Line307"
        Me.Line307.Tag = ""
        Me.Line307.Top = 6.875!
        Me.Line307.Width = 2.291666!
        Me.Line307.X1 = 2.729167!
        Me.Line307.X2 = 5.020833!
        Me.Line307.Y1 = 6.875!
        Me.Line307.Y2 = 6.875!
        '
        'Line308
        '
        Me.Line308.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line308.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line308.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line308.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line308.Height = 0.0!
        Me.Line308.Left = 5.3125!
        Me.Line308.LineWeight = 0.0!
        Me.Line308.Name = "Line308"
        Me.Line308.Tag = ""
        Me.Line308.Top = 6.875!
        Me.Line308.Width = 1.583333!
        Me.Line308.X1 = 5.3125!
        Me.Line308.X2 = 6.895833!
        Me.Line308.Y1 = 6.875!
        Me.Line308.Y2 = 6.875!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.Height = 0.1875!
        Me.txtAgencyPhone.Left = 5.34375!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: center"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([Phone],""PhoneNumber"")"
        Me.txtAgencyPhone.Top = 6.6875!
        Me.txtAgencyPhone.Width = 1.520833!
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.25!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST116
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERepo" &
    "rt2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_ELRATIA_ST116_Spanish]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" &
            "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "He" &
            "ading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text273, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BodyText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BodyText3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text276, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label256 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label264 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text273 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text281 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text282 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text283 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label297 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text293 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents BodyText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents BodyText3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label299 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Text276 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line306 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line307 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line308 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtLogoFile As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
End Class
