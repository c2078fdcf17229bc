<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST116
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST116))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtLogoFile = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label256 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text273 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text282 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text283 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label297 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamCaseNum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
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
        Me.Text305 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamCaseNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BodyText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BodyText3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'PageFooter1
        '
        Me.PageFooter1.Height = 0.0!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtLogoFile})
        Me.GroupHeader1.Height = 0.9166666!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1})
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Label256, Me.Label264, Me.Text273, Me.Text282, Me.Text283, Me.Label297, Me.txtFamCaseNum, Me.BodyText, Me.BodyText3, Me.Label299, Me.Text276, Me.Label300, Me.Label301, Me.Label250, Me.Line306, Me.Line307, Me.Line308, Me.txtAgencyPhone, Me.Text305, Me.TextBox2})
        Me.GroupHeader2.Height = 7.020833!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'txtLogoFile
        '
        Me.txtLogoFile.DataField = "LogoFile"
        Me.txtLogoFile.Height = 0.2083333!
        Me.txtLogoFile.Left = 6.0!
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Style = "background-color: Navy; color: Yellow; font-size: 8pt; font-weight: bold; text-a" &
    "lign: left"
        Me.txtLogoFile.Tag = ""
        Me.txtLogoFile.Text = "LogoFile"
        Me.txtLogoFile.Top = 0.0!
        Me.txtLogoFile.Visible = False
        Me.txtLogoFile.Width = 0.7083333!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.042!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Dear"
        Me.TextBox1.Top = 3.311667!
        Me.TextBox1.Width = 0.4170001!
        '
        'Label256
        '
        Me.Label256.Height = 0.1666667!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 5.760416!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label256.Tag = ""
        Me.Label256.Text = "Telephone #"
        Me.Label256.Top = 6.801667!
        Me.Label256.Width = 0.75!
        '
        'Label264
        '
        Me.Label264.Height = 0.2083333!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.0!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "RE: Ineligibility to CalWORKs Child Care"
        Me.Label264.Top = 2.718333!
        Me.Label264.Width = 2.958333!
        '
        'Text273
        '
        Me.Text273.DataField = "NOADate"
        Me.Text273.Height = 0.1458333!
        Me.Text273.Left = 0.04166667!
        Me.Text273.Name = "Text273"
        Me.Text273.OutputFormat = resources.GetString("Text273.OutputFormat")
        Me.Text273.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text273.Tag = ""
        Me.Text273.Text = "NOADate"
        Me.Text273.Top = 0.8850001!
        Me.Text273.Width = 0.7916667!
        '
        'Text282
        '
        Me.Text282.CanGrow = False
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1458333!
        Me.Text282.Left = 0.04166667!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 2.030833!
        Me.Text282.Width = 2.958333!
        '
        'Text283
        '
        Me.Text283.CanGrow = False
        Me.Text283.DataField = "CityStateZip"
        Me.Text283.Height = 0.1458333!
        Me.Text283.Left = 0.04166667!
        Me.Text283.Name = "Text283"
        Me.Text283.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text283.Tag = ""
        Me.Text283.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.Text283.Top = 2.239167!
        Me.Text283.Width = 2.958333!
        '
        'Label297
        '
        Me.Label297.Height = 0.1666667!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 3.291667!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label297.Tag = ""
        Me.Label297.Text = "Title"
        Me.Label297.Top = 6.801667!
        Me.Label297.Width = 0.75!
        '
        'txtFamCaseNum
        '
        Me.txtFamCaseNum.CanGrow = False
        Me.txtFamCaseNum.DataField = "FamilyNameCaseNumber"
        Me.txtFamCaseNum.DistinctField = ""
        Me.txtFamCaseNum.Height = 0.15625!
        Me.txtFamCaseNum.Left = 0.04166667!
        Me.txtFamCaseNum.Name = "txtFamCaseNum"
        Me.txtFamCaseNum.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFamCaseNum.SummaryGroup = ""
        Me.txtFamCaseNum.Tag = ""
        Me.txtFamCaseNum.Text = "=[FamilyName]+', '+[CaseNumber]"
        Me.txtFamCaseNum.Top = 1.801667!
        Me.txtFamCaseNum.Width = 2.958333!
        '
        'BodyText
        '
        Me.BodyText.DataField = "BodyText1"
        Me.BodyText.Height = 0.4583333!
        Me.BodyText.Left = 0.04166667!
        Me.BodyText.Name = "BodyText"
        Me.BodyText.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.BodyText.Tag = ""
        Me.BodyText.Text = "BodyText1"
        Me.BodyText.Top = 3.593333!
        Me.BodyText.Width = 6.875!
        '
        'BodyText3
        '
        Me.BodyText3.DataField = "BodyText3"
        Me.BodyText3.Height = 0.4375!
        Me.BodyText3.Left = 0.04166667!
        Me.BodyText3.Name = "BodyText3"
        Me.BodyText3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.BodyText3.Tag = ""
        Me.BodyText3.Text = "BodyText3"
        Me.BodyText3.Top = 4.718333!
        Me.BodyText3.Width = 6.875!
        '
        'Label299
        '
        Me.Label299.Height = 0.3854167!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 0.04166667!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label299.Tag = ""
        Me.Label299.Text = resources.GetString("Label299.Text")
        Me.Label299.Top = 4.207917!
        Me.Label299.Width = 6.875!
        '
        'Text276
        '
        Me.Text276.CanGrow = False
        Me.Text276.DataField = "SpecialistName"
        Me.Text276.Height = 0.2083333!
        Me.Text276.Left = 0.125!
        Me.Text276.Name = "Text276"
        Me.Text276.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text276.Tag = ""
        Me.Text276.Text = "SpecialistName"
        Me.Text276.Top = 6.634306!
        Me.Text276.Width = 2.125!
        '
        'Label300
        '
        Me.Label300.Height = 0.1666667!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 0.04166667!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label300.Tag = ""
        Me.Label300.Text = "Thank you."
        Me.Label300.Top = 5.739167!
        Me.Label300.Width = 0.9166667!
        '
        'Label301
        '
        Me.Label301.Height = 0.1666667!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.04166667!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left"
        Me.Label301.Tag = ""
        Me.Label301.Text = "Sincerely,"
        Me.Label301.Top = 6.218333!
        Me.Label301.Width = 0.9166667!
        '
        'Label250
        '
        Me.Label250.Height = 0.1666667!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 0.5416667!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label250.Tag = ""
        Me.Label250.Text = "Staff Name"
        Me.Label250.Top = 6.800973!
        Me.Label250.Width = 0.75!
        '
        'Line306
        '
        Me.Line306.Height = 0.0!
        Me.Line306.Left = 0.04166667!
        Me.Line306.LineWeight = 0.0!
        Me.Line306.Name = "Line306"
        Me.Line306.Tag = ""
        Me.Line306.Top = 6.801667!
        Me.Line306.Width = 2.25!
        Me.Line306.X1 = 0.04166667!
        Me.Line306.X2 = 2.291667!
        Me.Line306.Y1 = 6.801667!
        Me.Line306.Y2 = 6.801667!
        '
        'Line307
        '
        Me.Line307.Height = 0.0!
        Me.Line307.Left = 2.53125!
        Me.Line307.LineWeight = 0.0!
        Me.Line307.Name = "Line307"
        Me.Line307.Tag = ""
        Me.Line307.Top = 6.801667!
        Me.Line307.Width = 2.364583!
        Me.Line307.X1 = 2.53125!
        Me.Line307.X2 = 4.895833!
        Me.Line307.Y1 = 6.801667!
        Me.Line307.Y2 = 6.801667!
        '
        'Line308
        '
        Me.Line308.Height = 0.0!
        Me.Line308.Left = 5.208333!
        Me.Line308.LineWeight = 0.0!
        Me.Line308.Name = "Line308"
        Me.Line308.Tag = ""
        Me.Line308.Top = 6.801667!
        Me.Line308.Width = 1.645833!
        Me.Line308.X1 = 5.208333!
        Me.Line308.X2 = 6.854166!
        Me.Line308.Y1 = 6.801667!
        Me.Line308.Y2 = 6.801667!
        '
        'txtAgencyPhone
        '
        Me.txtAgencyPhone.CanGrow = False
        Me.txtAgencyPhone.Height = 0.1666667!
        Me.txtAgencyPhone.Left = 5.3125!
        Me.txtAgencyPhone.Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtAgencyPhone.Tag = ""
        Me.txtAgencyPhone.Text = "=FormatField([Phone],""PhoneNumber"")"
        Me.txtAgencyPhone.Top = 6.614167!
        Me.txtAgencyPhone.Width = 1.520833!
        '
        'Text305
        '
        Me.Text305.CanGrow = False
        Me.Text305.DataField = "FamilyName"
        Me.Text305.Height = 0.1666667!
        Me.Text305.Left = 0.352!
        Me.Text305.Name = "Text305"
        Me.Text305.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.Text305.Tag = ""
        Me.Text305.Text = "[FamilyName]"
        Me.Text305.Top = 3.311667!
        Me.Text305.Width = 1.344!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 1.675!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = ","
        Me.TextBox2.Top = 3.311667!
        Me.TextBox2.Width = 0.147!
        '
        'Label1
        '
        Me.Label1.Height = 0.1667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.08299994!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "ST1-16 (Ineligibility to CalWORKs Child Care)"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 2.9167!
        '
        'FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST116
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVANArmenian_ST116]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.75!
        Me.PageSettings.Margins.Right = 0.75!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 1" &
            "0pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtLogoFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text273, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label297, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamCaseNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BodyText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BodyText3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label299, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text276, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label300, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label301, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text305, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    Private WithEvents txtLogoFile As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label256 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label264 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text273 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text282 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text283 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label297 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtFamCaseNum As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents BodyText As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents BodyText3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label299 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text276 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label300 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label301 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line306 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line307 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line308 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtAgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text305 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
