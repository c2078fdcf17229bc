<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyLetterReport
   Inherits GrapeCity.ActiveReports.SectionReport

   Public Sub New()
      InitializeComponent()
   End Sub

   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      MyBase.Dispose(disposing)
   End Sub

    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
   Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
   Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
   'It can be modified using the ActiveReports Designer.
   'Do not modify it using the code editor.
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyLetterReport))
      Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
      Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture()
      Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
      Me.txtNOAText2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
      Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
      Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtFamilyAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.txtFamilyCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
      Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.CurrentDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      Me.AgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.AgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.AgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
      Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
      Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
      CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtNOAText2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtFamilyCityStateZip, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.CurrentDate, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.AgencyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.AgencyStreetAddress, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
      '
      'PageHeader1
      '
      Me.PageHeader1.Height = 0.0!
      Me.PageHeader1.Name = "PageHeader1"
      '
      'LogoImage
      '
      Me.LogoImage.Height = 0.8750001!
      Me.LogoImage.HyperLink = Nothing
      Me.LogoImage.ImageData = Nothing
      Me.LogoImage.Left = 0.04199982!
      Me.LogoImage.Name = "LogoImage"
      Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
      Me.LogoImage.Top = 0.0!
      Me.LogoImage.Width = 2.0!
      '
      'Detail1
      '
      Me.Detail1.BackColor = System.Drawing.Color.White
      Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNOAText2})
      Me.Detail1.Height = 0.3125!
      Me.Detail1.KeepTogether = True
      Me.Detail1.Name = "Detail1"
      '
      'txtNOAText2
      '
      Me.txtNOAText2.DataField = "OtherText"
      Me.txtNOAText2.Height = 0.1979167!
      Me.txtNOAText2.Left = 0.129!
      Me.txtNOAText2.LineSpacing = 5.0!
      Me.txtNOAText2.Name = "txtNOAText2"
      Me.txtNOAText2.Style = "font-weight: normal; ddo-char-set: 1"
      Me.txtNOAText2.Text = "OtherText"
      Me.txtNOAText2.Top = 0.0!
      Me.txtNOAText2.Width = 7.5!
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
      'txtFamilyName
      '
      Me.txtFamilyName.DataField = "FamilyName"
      Me.txtFamilyName.Height = 0.225!
      Me.txtFamilyName.Left = 0.129!
      Me.txtFamilyName.Name = "txtFamilyName"
      Me.txtFamilyName.Style = "color: Black; font-size: 10pt; text-align: left; white-space: nowrap; ddo-char-se" &
    "t: 1"
      Me.txtFamilyName.Tag = ""
      Me.txtFamilyName.Text = "=FixName([PrimaryFirstName],[PrimaryLastName],2)"
      Me.txtFamilyName.Top = 1.318!
      Me.txtFamilyName.Width = 3.759!
      '
      'txtFamilyAddress
      '
      Me.txtFamilyAddress.DataField = "StreetAddress"
      Me.txtFamilyAddress.Height = 0.1829999!
      Me.txtFamilyAddress.Left = 0.129!
      Me.txtFamilyAddress.Name = "txtFamilyAddress"
      Me.txtFamilyAddress.Style = "color: Black; font-size: 10pt; text-align: left; white-space: nowrap; ddo-char-se" &
    "t: 1"
      Me.txtFamilyAddress.Tag = ""
      Me.txtFamilyAddress.Text = "StreetAddress"
      Me.txtFamilyAddress.Top = 1.526!
      Me.txtFamilyAddress.Width = 3.759!
      '
      'txtFamilyCityStateZip
      '
      Me.txtFamilyCityStateZip.DataField = "CityStateZip"
      Me.txtFamilyCityStateZip.Height = 0.233!
      Me.txtFamilyCityStateZip.Left = 0.129!
      Me.txtFamilyCityStateZip.Name = "txtFamilyCityStateZip"
      Me.txtFamilyCityStateZip.Style = "color: Black; font-size: 10pt; text-align: left; ddo-char-set: 1"
      Me.txtFamilyCityStateZip.Tag = ""
      Me.txtFamilyCityStateZip.Text = "=[CityState] & "" "" & FormatField([ZipCode],""Zipcode"")"
      Me.txtFamilyCityStateZip.Top = 1.735!
      Me.txtFamilyCityStateZip.Width = 3.759!
      '
      'ReportFooter1
      '
      Me.ReportFooter1.Height = 0.0!
      Me.ReportFooter1.Name = "ReportFooter1"
      '
      'GroupHeader1
      '
      Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyName, Me.txtFamilyAddress, Me.txtFamilyCityStateZip, Me.LogoImage, Me.CurrentDate, Me.TextBox1})
      Me.GroupHeader1.Height = 2.387!
      Me.GroupHeader1.Name = "GroupHeader1"
      '
      'CurrentDate
      '
      Me.CurrentDate.DataField = "NOADate"
      Me.CurrentDate.Height = 0.1666667!
      Me.CurrentDate.Left = 0.129!
      Me.CurrentDate.Name = "CurrentDate"
      Me.CurrentDate.OutputFormat = resources.GetString("CurrentDate.OutputFormat")
      Me.CurrentDate.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
      Me.CurrentDate.Tag = ""
      Me.CurrentDate.Text = "NOADate"
      Me.CurrentDate.Top = 1.051!
      Me.CurrentDate.Width = 3.759!
      '
      'TextBox1
      '
      Me.TextBox1.DataField = "GreetingHeader"
      Me.TextBox1.Height = 0.1666667!
      Me.TextBox1.Left = 0.129!
      Me.TextBox1.Name = "TextBox1"
      Me.TextBox1.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
      Me.TextBox1.Tag = ""
      Me.TextBox1.Text = "GreetingHeader"
      Me.TextBox1.Top = 2.11!
      Me.TextBox1.Width = 6.380001!
      '
      'GroupFooter1
      '
      Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.AgencyName, Me.AgencyPhone, Me.AgencyStreetAddress, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6})
      Me.GroupFooter1.Height = 2.355333!
      Me.GroupFooter1.Name = "GroupFooter1"
      '
      'AgencyName
      '
      Me.AgencyName.DataField = "AgencyName"
      Me.AgencyName.Height = 0.1666667!
      Me.AgencyName.Left = 0.129!
      Me.AgencyName.Name = "AgencyName"
      Me.AgencyName.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
      Me.AgencyName.Tag = ""
      Me.AgencyName.Text = "AgencyName"
      Me.AgencyName.Top = 1.364!
      Me.AgencyName.Width = 4.858001!
      '
      'AgencyPhone
      '
      Me.AgencyPhone.DataField = "AgencyPhone"
      Me.AgencyPhone.Height = 0.1666667!
      Me.AgencyPhone.Left = 0.129!
      Me.AgencyPhone.Name = "AgencyPhone"
      Me.AgencyPhone.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
      Me.AgencyPhone.Tag = ""
      Me.AgencyPhone.Text = "AgencyPhone"
      Me.AgencyPhone.Top = 2.031!
      Me.AgencyPhone.Width = 4.858001!
      '
      'AgencyStreetAddress
      '
      Me.AgencyStreetAddress.DataField = "AgencyAdress"
      Me.AgencyStreetAddress.Height = 0.1666667!
      Me.AgencyStreetAddress.Left = 0.129!
      Me.AgencyStreetAddress.Name = "AgencyStreetAddress"
      Me.AgencyStreetAddress.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
      Me.AgencyStreetAddress.Tag = ""
      Me.AgencyStreetAddress.Text = "AgencyAdress"
      Me.AgencyStreetAddress.Top = 1.581!
      Me.AgencyStreetAddress.Width = 4.858001!
      '
      'TextBox2
      '
      Me.TextBox2.DataField = "SpecialistName"
      Me.TextBox2.Height = 0.1666667!
      Me.TextBox2.Left = 0.129!
      Me.TextBox2.Name = "TextBox2"
      Me.TextBox2.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
      Me.TextBox2.Tag = ""
      Me.TextBox2.Text = "SpecialistName"
      Me.TextBox2.Top = 0.316!
      Me.TextBox2.Width = 3.125!
      '
      'TextBox3
      '
      Me.TextBox3.DataField = "SpecialistTitle"
      Me.TextBox3.Height = 0.1666667!
      Me.TextBox3.Left = 0.129!
      Me.TextBox3.Name = "TextBox3"
      Me.TextBox3.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
      Me.TextBox3.Tag = ""
      Me.TextBox3.Text = "SpecialistTitle"
      Me.TextBox3.Top = 0.541!
      Me.TextBox3.Width = 3.125!
      '
      'TextBox4
      '
      Me.TextBox4.DataField = "AgencyCityState"
      Me.TextBox4.Height = 0.1666667!
      Me.TextBox4.Left = 0.129!
      Me.TextBox4.Name = "TextBox4"
      Me.TextBox4.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
      Me.TextBox4.Tag = ""
      Me.TextBox4.Text = "AgencyCityState"
      Me.TextBox4.Top = 1.789!
      Me.TextBox4.Width = 4.858001!
      '
      'TextBox5
      '
      Me.TextBox5.DataField = "SpecialistPhone"
      Me.TextBox5.Height = 0.1666667!
      Me.TextBox5.Left = 0.129!
      Me.TextBox5.Name = "TextBox5"
      Me.TextBox5.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
      Me.TextBox5.Tag = ""
      Me.TextBox5.Text = "SpecialistPhone"
      Me.TextBox5.Top = 0.761!
      Me.TextBox5.Width = 3.125!
      '
      'TextBox6
      '
      Me.TextBox6.DataField = "SpecialistEmail"
      Me.TextBox6.Height = 0.1666667!
      Me.TextBox6.Left = 0.129!
      Me.TextBox6.Name = "TextBox6"
      Me.TextBox6.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
      Me.TextBox6.Tag = ""
      Me.TextBox6.Text = "SpecialistEmail"
      Me.TextBox6.Top = 0.978!
      Me.TextBox6.Width = 3.125!
      '
      'GroupHeader2
      '
      Me.GroupHeader2.Height = 0.0!
      Me.GroupHeader2.Name = "GroupHeader2"
      '
      'GroupFooter2
      '
      Me.GroupFooter2.Height = 0.0!
      Me.GroupFooter2.Name = "GroupFooter2"
      Me.GroupFooter2.PrintAtBottom = True
      '
      'FamilyLetterReport
      '
      Me.MasterReport = False
      OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREREP" &
    "ORTS2000 (5.18.1).mdb"
      OleDBDataSource1.SQL = "Select * from [qrptRequestForDocumentation]"
      Me.DataSource = OleDBDataSource1
      Me.PageSettings.DefaultPaperSize = False
      Me.PageSettings.Margins.Bottom = 0.75!
      Me.PageSettings.Margins.Left = 0.5!
      Me.PageSettings.Margins.Right = 0.5!
      Me.PageSettings.Margins.Top = 0.75!
      Me.PageSettings.PaperHeight = 11.0!
      Me.PageSettings.PaperWidth = 8.5!
      Me.PrintWidth = 7.675!
      Me.Script = resources.GetString("$this.Script")
      Me.Sections.Add(Me.ReportHeader)
      Me.Sections.Add(Me.PageHeader1)
      Me.Sections.Add(Me.GroupHeader2)
      Me.Sections.Add(Me.GroupHeader1)
      Me.Sections.Add(Me.Detail1)
      Me.Sections.Add(Me.GroupFooter1)
      Me.Sections.Add(Me.GroupFooter2)
      Me.Sections.Add(Me.PageFooter1)
      Me.Sections.Add(Me.ReportFooter1)
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
      Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
      CType(Me.LogoImage, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtNOAText2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtFamilyAddress, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtFamilyCityStateZip, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.CurrentDate, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.AgencyName, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.AgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.AgencyStreetAddress, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

   End Sub

   Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Friend WithEvents ImgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
    Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtFamilyCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtNOAText2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents AgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents AgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CurrentDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
