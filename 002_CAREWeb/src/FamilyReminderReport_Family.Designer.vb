<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class FamilyReminderReport_Family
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
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent() 
            Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyReminderReport_Family))
            Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
            Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
            Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
            Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
            Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.txtFamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
            Me.txtReviewMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.txtReviewDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
            Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
            Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
            Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
            Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
            Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
            CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtReviewMemo, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'PageHeader
            '
            Me.PageHeader.BackColor = System.Drawing.Color.White
            Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTitle, Me.Line19, Me.Line20, Me.Line18, Me.Label25, Me.Label3, Me.txtFamilyName, Me.txtFamilyID, Me.Label27})
            Me.PageHeader.Height = 1.375!
            Me.PageHeader.Name = "PageHeader"
            '
            'lblTitle
            '
            Me.lblTitle.Height = 0.4270833!
            Me.lblTitle.HyperLink = Nothing
            Me.lblTitle.Left = 0.0!
            Me.lblTitle.Name = "lblTitle"
            Me.lblTitle.Style = "background-color: White; color: #004080; font-family: Times New Roman; font-size:" &
                " 24pt; font-weight: bold; text-align: left"
            Me.lblTitle.Tag = ""
            Me.lblTitle.Text = "Family Reminders Report"
            Me.lblTitle.Top = 0.0!
            Me.lblTitle.Width = 4.208333!
            '
            'Line19
            '
            Me.Line19.Height = 0.0!
            Me.Line19.Left = 0.0!
            Me.Line19.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.Line19.LineWeight = 2.0!
            Me.Line19.Name = "Line19"
            Me.Line19.Tag = ""
            Me.Line19.Top = 0.4583333!
            Me.Line19.Width = 8.0!
            Me.Line19.X1 = 0.0!
            Me.Line19.X2 = 8.0!
            Me.Line19.Y1 = 0.4583333!
            Me.Line19.Y2 = 0.4583333!
            '
            'Line20
            '
            Me.Line20.Height = 0.0!
            Me.Line20.Left = 0.0!
            Me.Line20.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.Line20.LineWeight = 2.0!
            Me.Line20.Name = "Line20"
            Me.Line20.Tag = ""
            Me.Line20.Top = 0.5!
            Me.Line20.Width = 8.0!
            Me.Line20.X1 = 0.0!
            Me.Line20.X2 = 8.0!
            Me.Line20.Y1 = 0.5!
            Me.Line20.Y2 = 0.5!
            '
            'Line18
            '
            Me.Line18.Height = 0.0!
            Me.Line18.Left = 0.0!
            Me.Line18.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.Line18.LineWeight = 1.0!
            Me.Line18.Name = "Line18"
            Me.Line18.Tag = ""
            Me.Line18.Top = 1.375!
            Me.Line18.Width = 7.958333!
            Me.Line18.X1 = 0.0!
            Me.Line18.X2 = 7.958333!
            Me.Line18.Y1 = 1.375!
            Me.Line18.Y2 = 1.375!
            '
            'Label25
            '
            Me.Label25.Height = 0.375!
            Me.Label25.HyperLink = Nothing
            Me.Label25.Left = 1.0!
            Me.Label25.Name = "Label25"
            Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
            Me.Label25.Tag = "DetachedLabel"
            Me.Label25.Text = vbCrLf & "Memo"
            Me.Label25.Top = 1.0!
            Me.Label25.Width = 7.0!
            '
            'Label3
            '
            Me.Label3.Height = 0.2604167!
            Me.Label3.HyperLink = Nothing
            Me.Label3.Left = 0.0!
            Me.Label3.Name = "Label3"
            Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
                "xt-align: left"
            Me.Label3.Tag = "DetachedLabel"
            Me.Label3.Text = "Family:"
            Me.Label3.Top = 0.5833333!
            Me.Label3.Width = 0.84375!
            '
            'txtFamilyName
            '
            Me.txtFamilyName.DataField = "FamilyName"
            Me.txtFamilyName.Height = 0.2083333!
            Me.txtFamilyName.Left = 2.041667!
            Me.txtFamilyName.Name = "txtFamilyName"
            Me.txtFamilyName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
                "2pt; font-weight: normal; text-align: left"
            Me.txtFamilyName.Tag = ""
            Me.txtFamilyName.Text = "FamilyName"
            Me.txtFamilyName.Top = 0.6145833!
            Me.txtFamilyName.Width = 2.583333!
            '
            'txtFamilyID
            '
            Me.txtFamilyID.DataField = "FamilyID"
            Me.txtFamilyID.Height = 0.2083333!
            Me.txtFamilyID.Left = 0.875!
            Me.txtFamilyID.Name = "txtFamilyID"
            Me.txtFamilyID.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
                "2pt; font-weight: normal; text-align: left"
            Me.txtFamilyID.Tag = ""
            Me.txtFamilyID.Text = "FamilyID"
            Me.txtFamilyID.Top = 0.6145833!
            Me.txtFamilyID.Width = 1.083333!
            '
            'Label27
            '
            Me.Label27.Height = 0.375!
            Me.Label27.HyperLink = Nothing
            Me.Label27.Left = 0.0!
            Me.Label27.Name = "Label27"
            Me.Label27.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
            Me.Label27.Tag = ""
            Me.Label27.Text = vbCrLf & "Date"
            Me.Label27.Top = 1.0!
            Me.Label27.Width = 1.0!
            '
            'Detail1
            '
            Me.Detail1.BackColor = System.Drawing.Color.White
            Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReviewMemo, Me.txtReviewDate})
            Me.Detail1.Height = 0.2083333!
            Me.Detail1.KeepTogether = True
            Me.Detail1.Name = "Detail1"
            '
            'txtReviewMemo
            '
            Me.txtReviewMemo.DataField = "ReviewMemo"
            Me.txtReviewMemo.Height = 0.2083333!
            Me.txtReviewMemo.Left = 1.0!
            Me.txtReviewMemo.Name = "txtReviewMemo"
            Me.txtReviewMemo.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
                " normal; text-align: left"
            Me.txtReviewMemo.Tag = ""
            Me.txtReviewMemo.Text = "ReviewMemo"
            Me.txtReviewMemo.Top = 0.0!
            Me.txtReviewMemo.Width = 7.0!
            '
            'txtReviewDate
            '
            Me.txtReviewDate.DataField = "ReviewDateFormatted"
            Me.txtReviewDate.Height = 0.2083333!
            Me.txtReviewDate.Left = 0.0!
            Me.txtReviewDate.Name = "txtReviewDate"
            Me.txtReviewDate.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" &
                " normal; text-align: left"
            Me.txtReviewDate.Tag = ""
            Me.txtReviewDate.Text = "ReviewDateFormatted"
            Me.txtReviewDate.Top = 0.0!
            Me.txtReviewDate.Width = 1.0!
            '
            'PageFooter
            '
            Me.PageFooter.BackColor = System.Drawing.Color.White
            Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line32, Me.ReportInfo2, Me.ReportInfo1, Me.Label2})
            Me.PageFooter.Height = 0.292!
            Me.PageFooter.Name = "PageFooter"
            '
            'Line32
            '
            Me.Line32.Height = 0.0!
            Me.Line32.Left = 0.0!
            Me.Line32.LineWeight = 0.0!
            Me.Line32.Name = "Line32"
            Me.Line32.Tag = ""
            Me.Line32.Top = 0.0!
            Me.Line32.Width = 8.0!
            Me.Line32.X1 = 0.0!
            Me.Line32.X2 = 8.0!
            Me.Line32.Y1 = 0.0!
            Me.Line32.Y2 = 0.0!
            '
            'ReportInfo2
            '
            Me.ReportInfo2.CanShrink = True
            Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
            Me.ReportInfo2.Height = 0.167!
            Me.ReportInfo2.Left = 4.792!
            Me.ReportInfo2.Name = "ReportInfo2"
            Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
                "ont-weight: normal; text-align: right"
            Me.ReportInfo2.Top = 0.125!
            Me.ReportInfo2.Width = 3.125!
            '
            'ReportInfo1
            '
            Me.ReportInfo1.CanShrink = True
            Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
            Me.ReportInfo1.Height = 0.167!
            Me.ReportInfo1.Left = 0.0!
            Me.ReportInfo1.Name = "ReportInfo1"
            Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
                "ont-weight: normal"
            Me.ReportInfo1.Top = 0.125!
            Me.ReportInfo1.Width = 3.1667!
            '
            'Label2
            '
            Me.Label2.Height = 0.1404167!
            Me.Label2.HyperLink = Nothing
            Me.Label2.Left = 3.5265!
            Me.Label2.Name = "Label2"
            Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
                "ont-weight: normal; text-align: center"
            Me.Label2.Tag = "DetachedLabel"
            Me.Label2.Text = "CARE"
            Me.Label2.Top = 0.125!
            Me.Label2.Width = 0.9470003!
            '
            'FamilyReminderReport_Family
            '
            Me.MasterReport = False
            OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
                "s2000.mdb"
            OleDBDataSource1.SQL = "Select * from [qrptFamilyReviewDate]"
            Me.DataSource = OleDBDataSource1
            Me.PageSettings.Margins.Bottom = 0.5!
            Me.PageSettings.Margins.Left = 0.25!
            Me.PageSettings.Margins.Right = 0.25!
            Me.PageSettings.Margins.Top = 0.5!
            Me.PageSettings.PaperHeight = 11.0!
            Me.PageSettings.PaperWidth = 8.5!
            Me.PrintWidth = 8.0!
            Me.Script = resources.GetString("$this.Script")
            Me.Sections.Add(Me.PageHeader)
            Me.Sections.Add(Me.Detail1)
            Me.Sections.Add(Me.PageFooter)
            Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
                        "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
            Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
            Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
                        "lic", "Heading2", "Normal"))
            Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
            CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtFamilyName, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtReviewMemo, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub
		Friend WithEvents txtReviewMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
		Friend WithEvents txtReviewDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
		Friend WithEvents lblTitle As GrapeCity.ActiveReports.SectionReportModel.Label
		Friend WithEvents Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
		Friend WithEvents Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
		Friend WithEvents Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
		Friend WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
		Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
		Friend WithEvents txtFamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
		Friend WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
		Friend WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
		Friend WithEvents Line32 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
