<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderLetterReport
  Inherits GrapeCity.ActiveReports.SectionReport

  'NOTE: The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer.
  'Do not modify it using the Code Editor.

  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    MyBase.Dispose(disposing)
  End Sub

  Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
  Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
  Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(ProviderLetterReport))
    Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
    Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
    Me.txtNotes = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Me.txtProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtProviderAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.txtProviderCityStateZip = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.CurrentDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.LogoImage = New GrapeCity.ActiveReports.SectionReportModel.Picture
    Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Me.AgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.AgencyPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.AgencyStreetAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
    Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    CType(Me.txtNotes,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtProviderName,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtProviderAddress,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtProviderCityStateZip,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.CurrentDate,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.LogoImage,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.AgencyName,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.AgencyPhone,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.AgencyStreetAddress,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
    '
    'PageHeader
    '
    Me.PageHeader.BackColor = System.Drawing.Color.White
    Me.PageHeader.Height = 7.450581E-09!
    Me.PageHeader.Name = "PageHeader"
    '
    'Detail
    '
    Me.Detail.BackColor = System.Drawing.Color.White
    Me.Detail.CanShrink = true
    Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtNotes})
    Me.Detail.Height = 0.208!
    Me.Detail.KeepTogether = true
    Me.Detail.Name = "Detail"
    '
    'txtNotes
    '
    Me.txtNotes.CanShrink = true
    Me.txtNotes.DataField = "Notes"
    Me.txtNotes.Height = 0.208!
    Me.txtNotes.Left = 0.129!
    Me.txtNotes.LineSpacing = 5!
    Me.txtNotes.Name = "txtNotes"
    Me.txtNotes.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; dd"& _ 
    "o-char-set: 1"
    Me.txtNotes.Tag = ""
    Me.txtNotes.Text = "Notes"
    Me.txtNotes.Top = 0!
    Me.txtNotes.Width = 7.25!
    '
    'PageFooter
    '
    Me.PageFooter.BackColor = System.Drawing.Color.White
    Me.PageFooter.Height = 0!
    Me.PageFooter.Name = "PageFooter"
    '
    'ReportHeader
    '
    Me.ReportHeader.BackColor = System.Drawing.Color.White
    Me.ReportHeader.CanShrink = true
    Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderName, Me.txtProviderAddress, Me.txtProviderCityStateZip, Me.CurrentDate, Me.LogoImage, Me.TextBox1})
    Me.ReportHeader.Height = 2.386667!
    Me.ReportHeader.Name = "ReportHeader"
    '
    'txtProviderName
    '
    Me.txtProviderName.DataField = "ProviderName"
    Me.txtProviderName.Height = 0.1666667!
    Me.txtProviderName.Left = 0.129!
    Me.txtProviderName.Name = "txtProviderName"
    Me.txtProviderName.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac"& _ 
    "e: nowrap; ddo-char-set: 1"
    Me.txtProviderName.Tag = ""
    Me.txtProviderName.Text = "ProviderName"
    Me.txtProviderName.Top = 1.318!
    Me.txtProviderName.Width = 2.364!
    '
    'txtProviderAddress
    '
    Me.txtProviderAddress.DataField = "ProviderAddress"
    Me.txtProviderAddress.Height = 0.1666667!
    Me.txtProviderAddress.Left = 0.129!
    Me.txtProviderAddress.Name = "txtProviderAddress"
    Me.txtProviderAddress.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-spac"& _ 
    "e: nowrap; ddo-char-set: 1"
    Me.txtProviderAddress.Tag = ""
    Me.txtProviderAddress.Text = "ProviderAddress"
    Me.txtProviderAddress.Top = 1.526333!
    Me.txtProviderAddress.Width = 2.364!
    '
    'txtProviderCityStateZip
    '
    Me.txtProviderCityStateZip.DataField = "ProviderCityStateZip"
    Me.txtProviderCityStateZip.Height = 0.1666667!
    Me.txtProviderCityStateZip.Left = 0.129!
    Me.txtProviderCityStateZip.Name = "txtProviderCityStateZip"
    Me.txtProviderCityStateZip.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-s"& _ 
    "et: 1"
    Me.txtProviderCityStateZip.Tag = ""
    Me.txtProviderCityStateZip.Text = "ProviderCityStateZip"
    Me.txtProviderCityStateZip.Top = 1.735!
    Me.txtProviderCityStateZip.Width = 2.364333!
    '
    'CurrentDate
    '
    Me.CurrentDate.DataField = "CurrentDate"
    Me.CurrentDate.Height = 0.1666667!
    Me.CurrentDate.Left = 0.129!
    Me.CurrentDate.Name = "CurrentDate"
    Me.CurrentDate.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se"& _ 
    "t: 1"
    Me.CurrentDate.Tag = ""
    Me.CurrentDate.Text = "CurrentDate"
    Me.CurrentDate.Top = 1.051!
    Me.CurrentDate.Width = 2.364!
    '
    'LogoImage
    '
    Me.LogoImage.Height = 0.875!
    Me.LogoImage.HyperLink = Nothing
    Me.LogoImage.ImageData = Nothing
    Me.LogoImage.Left = 0.042!
    Me.LogoImage.Name = "LogoImage"
    Me.LogoImage.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
    Me.LogoImage.Top = 0!
    Me.LogoImage.Width = 2!
    '
    'TextBox1
    '
    Me.TextBox1.DataField = "GreetingHeader"
    Me.TextBox1.Height = 0.1666667!
    Me.TextBox1.Left = 0.1289999!
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; white-space"& _ 
    ": nowrap; ddo-char-set: 1"
    Me.TextBox1.Tag = ""
    Me.TextBox1.Text = "GreetingHeader"
    Me.TextBox1.Top = 2.11!
    Me.TextBox1.Width = 6.380001!
    '
    'ReportFooter
    '
    Me.ReportFooter.BackColor = System.Drawing.Color.White
    Me.ReportFooter.CanGrow = false
    Me.ReportFooter.Height = 0!
    Me.ReportFooter.Name = "ReportFooter"
    '
    'AgencyName
    '
    Me.AgencyName.DataField = "AgencyName"
    Me.AgencyName.Height = 0.1666667!
    Me.AgencyName.Left = 0.129!
    Me.AgencyName.Name = "AgencyName"
    Me.AgencyName.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-ali"& _ 
    "gn: left; ddo-char-set: 1"
    Me.AgencyName.Tag = ""
    Me.AgencyName.Text = "AgencyName"
    Me.AgencyName.Top = 0.554!
    Me.AgencyName.Width = 3.125!
    '
    'AgencyPhone
    '
    Me.AgencyPhone.DataField = "AgencyPhone"
    Me.AgencyPhone.Height = 0.1666667!
    Me.AgencyPhone.Left = 0.129!
    Me.AgencyPhone.Name = "AgencyPhone"
    Me.AgencyPhone.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-alig"& _ 
    "n: left; ddo-char-set: 1"
    Me.AgencyPhone.Tag = ""
    Me.AgencyPhone.Text = "AgencyPhone"
    Me.AgencyPhone.Top = 1.221!
    Me.AgencyPhone.Width = 3.125!
    '
    'AgencyStreetAddress
    '
    Me.AgencyStreetAddress.DataField = "AgencyStreetAddress"
    Me.AgencyStreetAddress.Height = 0.1666667!
    Me.AgencyStreetAddress.Left = 0.129!
    Me.AgencyStreetAddress.Name = "AgencyStreetAddress"
    Me.AgencyStreetAddress.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-al"& _ 
    "ign: left; ddo-char-set: 1"
    Me.AgencyStreetAddress.Tag = ""
    Me.AgencyStreetAddress.Text = "AgencyStreetAddress"
    Me.AgencyStreetAddress.Top = 0.771!
    Me.AgencyStreetAddress.Width = 3.125!
    '
    'TextBox2
    '
    Me.TextBox2.DataField = "SpecialistName"
    Me.TextBox2.Height = 0.1666667!
    Me.TextBox2.Left = 0.129!
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-alig"& _ 
    "n: left; ddo-char-set: 1"
    Me.TextBox2.Tag = ""
    Me.TextBox2.Text = "SpecialistName"
    Me.TextBox2.Top = 0!
    Me.TextBox2.Width = 3.125!
    '
    'TextBox3
    '
    Me.TextBox3.DataField = "SpecialistTitle"
    Me.TextBox3.Height = 0.1666667!
    Me.TextBox3.Left = 0.129!
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Style = "color: Black; font-family: Arial; font-size: 10pt; font-weight: normal; text-alig"& _ 
    "n: left; ddo-char-set: 1"
    Me.TextBox3.Tag = ""
    Me.TextBox3.Text = "SpecialistTitle"
    Me.TextBox3.Top = 0.225!
    Me.TextBox3.Width = 3.125!
    '
    'TextBox4
    '
    Me.TextBox4.DataField = "AgencyCityState"
    Me.TextBox4.Height = 0.1666667!
    Me.TextBox4.Left = 0.129!
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set"& _ 
    ": 1"
    Me.TextBox4.Tag = ""
    Me.TextBox4.Text = "AgencyCityState"
    Me.TextBox4.Top = 0.979!
    Me.TextBox4.Width = 3.125!
    '
    'GroupHeader1
    '
    Me.GroupHeader1.Height = 0!
    Me.GroupHeader1.Name = "GroupHeader1"
    '
    'GroupFooter1
    '
    Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.AgencyName, Me.AgencyPhone, Me.AgencyStreetAddress, Me.TextBox2, Me.TextBox3, Me.TextBox4})
    Me.GroupFooter1.Height = 1.437667!
    Me.GroupFooter1.Name = "GroupFooter1"
    '
    'ProviderLetterReport
    '
    Me.MasterReport = false
    OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREREP"& _ 
    "ORTS2000 (5.18.1).mdb"
    OleDBDataSource1.SQL = "Select * from [qrptProviderRequestForDocumentation]"
    Me.DataSource = OleDBDataSource1
    Me.PageSettings.Margins.Bottom = 0.25!
    Me.PageSettings.Margins.Left = 0.55!
    Me.PageSettings.Margins.Right = 0!
    Me.PageSettings.Margins.Top = 0.24!
    Me.PageSettings.PaperHeight = 11!
    Me.PageSettings.PaperWidth = 8.5!
    Me.PrintWidth = 7.379!
    Me.Script = resources.GetString("$this.Script")
    Me.Sections.Add(Me.ReportHeader)
    Me.Sections.Add(Me.PageHeader)
    Me.Sections.Add(Me.GroupHeader1)
    Me.Sections.Add(Me.Detail)
    Me.Sections.Add(Me.GroupFooter1)
    Me.Sections.Add(Me.PageFooter)
    Me.Sections.Add(Me.ReportFooter)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: nor"& _ 
                "mal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita"& _ 
                "lic", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
    CType(Me.txtNotes,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtProviderName,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtProviderAddress,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtProviderCityStateZip,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.CurrentDate,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.LogoImage,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.AgencyName,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.AgencyPhone,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.AgencyStreetAddress,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me,System.ComponentModel.ISupportInitialize).EndInit
  End Sub
  Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
  Friend WithEvents txtProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtProviderCityStateZip As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents CurrentDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Friend WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
  Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
  Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents AgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents AgencyPhone As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents AgencyStreetAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
  Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
  Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
