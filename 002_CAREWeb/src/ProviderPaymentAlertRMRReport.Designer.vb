<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProviderPaymentAlertRMRReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim dataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProviderPaymentAlertRMRReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Text8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.EntryDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtEntryUserName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtUpdateUserName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.UpdateDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntryDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntryUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpdateUserName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpdateDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20, Me.Label0, Me.Label25, Me.Label3, Me.txtSpecialistName, Me.Text26, Me.Label34, Me.Label1, Me.Line18})
        Me.PageHeader.Height = 1.225!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.4270833!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" & " 24pt; font-weight: bold; text-align: left"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "Provider Payment Notes Report"
        Me.lblTitle.Top = 0!
        Me.lblTitle.Width = 5.723!
        '
        'Line19
        '
        Me.Line19.Height = 0!
        Me.Line19.Left = 0!
        Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 0.427!
        Me.Line19.Width = 10.5!
        Me.Line19.X1 = 0!
        Me.Line19.X2 = 10.5!
        Me.Line19.Y1 = 0.427!
        Me.Line19.Y2 = 0.427!
        '
        'Line20
        '
        Me.Line20.Height = 0.0003333092!
        Me.Line20.Left = 0!
        Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.4686667!
        Me.Line20.Width = 10.5!
        Me.Line20.X1 = 0!
        Me.Line20.X2 = 10.5!
        Me.Line20.Y1 = 0.469!
        Me.Line20.Y2 = 0.4686667!
        '
        'Label0
        '
        Me.Label0.Height = 0.2083333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label0.Tag = "DetachedLabel"
        Me.Label0.Text = "Start Date"
        Me.Label0.Top = 1.0!
        Me.Label0.Width = 0.7916667!
        '
        'Line18
        '
        Me.Line18.Height = 0.0003329515!
        Me.Line18.Left = 0!
        Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 1.208!
        Me.Line18.Width = 10.409!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 10.409!
        Me.Line18.Y1 = 1.208333!
        Me.Line18.Y2 = 1.208!
        '
        'Label25
        '
        Me.Label25.Height = 0.2083333!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.798!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label25.Tag = "DetachedLabel"
        Me.Label25.Text = "Notes"
        Me.Label25.Top = 1.0!
        Me.Label25.Width = 2.826999!
        '
        'Label3
        '
        Me.Label3.Height = 0.2604167!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; t" & "ext-align: left"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "Provider:"
        Me.Label3.Top = 0.5833333!
        Me.Label3.Width = 0.84375!
        '
        'txtSpecialistName
        '
        Me.txtSpecialistName.CanGrow = False
        Me.txtSpecialistName.DataField = "ProviderName"
        Me.txtSpecialistName.Height = 0.2083333!
        Me.txtSpecialistName.Left = 1.583333!
        Me.txtSpecialistName.Name = "txtSpecialistName"
        Me.txtSpecialistName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size:" & " 12pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.txtSpecialistName.Tag = ""
        Me.txtSpecialistName.Text = "ProviderName"
        Me.txtSpecialistName.Top = 0.625!
        Me.txtSpecialistName.Width = 6.333667!
        '
        'Text26
        '
        Me.Text26.DataField = "ProviderID"
        Me.Text26.Height = 0.2083333!
        Me.Text26.Left = 0.875!
        Me.Text26.Name = "Text26"
        Me.Text26.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" & "2pt; font-weight: normal; text-align: left"
        Me.Text26.Tag = ""
        Me.Text26.Text = "ProviderID"
        Me.Text26.Top = 0.625!
        Me.Text26.Width = 0.7083333!
        '
        'Label34
        '
        Me.Label34.Height = 0.2083333!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 7.117!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label34.Tag = "DetachedLabel"
        Me.Label34.Text = "Entered/Updated"
        Me.Label34.Top = 1.0!
        Me.Label34.Width = 3.291667!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.8750001!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "Stop Date"
        Me.Label1.Top = 1.0!
        Me.Label1.Width = 0.7916667!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text8, Me.Text31, Me.EntryDate, Me.Label28, Me.txtEntryUserName, Me.txtUpdateUserName, Me.UpdateDate, Me.Label33, Me.TextBox1})
        Me.Detail1.Height = 0.3333334!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Text8
        '
        Me.Text8.DataField = "StartDate"
        Me.Text8.Height = 0.1666667!
        Me.Text8.Left = 0!
        Me.Text8.Name = "Text8"
        Me.Text8.OutputFormat = "M/d/yyyy"
        Me.Text8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
        Me.Text8.Tag = ""
        Me.Text8.Text = "LogDate"
        Me.Text8.Top = 0!
        Me.Text8.Width = 0.7916667!
        '
        'Text31
        '
        Me.Text31.DataField = "LogNotes"
        Me.Text31.Height = 0.3333333!
        Me.Text31.Left = 1.798!
        Me.Text31.Name = "Text31"
        Me.Text31.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
        Me.Text31.Tag = ""
        Me.Text31.Text = "PaymentAlertRMR"
        Me.Text31.Top = 0!
        Me.Text31.Width = 5.185!
        '
        'EntryDate
        '
        Me.EntryDate.DataField = "EntryDate"
        Me.EntryDate.Height = 0.1666667!
        Me.EntryDate.Left = 7.617!
        Me.EntryDate.Name = "EntryDate"
        Me.EntryDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & "-align: left"
        Me.EntryDate.Tag = ""
        Me.EntryDate.Text = "EntryDate"
        Me.EntryDate.Top = 0!
        Me.EntryDate.Width = 1.249306!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 7.117!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Entered:"
        Me.Label28.Top = 0!
        Me.Label28.Width = 0.5!
        '
        'txtEntryUserName
        '
        Me.txtEntryUserName.DataField = "EntryUserName"
        Me.txtEntryUserName.Height = 0.1666667!
        Me.txtEntryUserName.Left = 8.867001!
        Me.txtEntryUserName.Name = "txtEntryUserName"
        Me.txtEntryUserName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & "align: left"
        Me.txtEntryUserName.Tag = ""
        Me.txtEntryUserName.Text = "FixName([EntryUserFirstName],[EntryUserLastName],1)"
        Me.txtEntryUserName.Top = 0!
        Me.txtEntryUserName.Width = 1.541667!
        '
        'txtUpdateUserName
        '
        Me.txtUpdateUserName.DataField = "UpdateUserName"
        Me.txtUpdateUserName.Height = 0.1666667!
        Me.txtUpdateUserName.Left = 8.867001!
        Me.txtUpdateUserName.Name = "txtUpdateUserName"
        Me.txtUpdateUserName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-" & "align: left"
        Me.txtUpdateUserName.Tag = ""
        Me.txtUpdateUserName.Text = "FixName([UpdateUserFirstName],[UpdateUserLastName],1)"
        Me.txtUpdateUserName.Top = 0.1666667!
        Me.txtUpdateUserName.Width = 1.541667!
        '
        'UpdateDate
        '
        Me.UpdateDate.DataField = "UpdateDate"
        Me.UpdateDate.Height = 0.1666667!
        Me.UpdateDate.Left = 7.617!
        Me.UpdateDate.Name = "UpdateDate"
        Me.UpdateDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & "-align: left"
        Me.UpdateDate.Tag = ""
        Me.UpdateDate.Text = "UpdateDate"
        Me.UpdateDate.Top = 0.1666667!
        Me.UpdateDate.Width = 1.249306!
        '
        'Label33
        '
        Me.Label33.Height = 0.1666667!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 7.117!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "Updated:"
        Me.Label33.Top = 0.1666667!
        Me.Label33.Width = 0.5!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "StopDate"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 0.8750001!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = "M/d/yyyy"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & "align: left"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "LogDate"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.7916667!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0!
        Me.Line32.Width = 10.5!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 10.5!
        Me.Line32.Y1 = 0!
        Me.Line32.Y2 = 0!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 9.536743E-07!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " & "font-weight: normal"
        Me.ReportInfo1.Top = 0.05!
        Me.ReportInfo1.Width = 2.426999!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 7.284!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " & "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.008333344!
        Me.ReportInfo2.Width = 3.125!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.042!
        Me.Label119.Width = 0.7565833!
        '
        'ProviderPaymentAlertRMRReport
        '
        dataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPORTS2000 (5.18.1).mdb"
        dataSource1.SQL = "Select * from [qrptProviderPaymentAlertRMR]"
        Me.DataSource = dataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntryDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntryUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUpdateUserName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpdateDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Text8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents EntryDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtEntryUserName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtUpdateUserName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents UpdateDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
