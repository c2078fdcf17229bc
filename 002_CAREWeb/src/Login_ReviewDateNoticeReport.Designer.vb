<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Login_ReviewDateNoticeReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader1 As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter1 As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Login_ReviewDateNoticeReport))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.SpecialistName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ExpirationNotice = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtReviewDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.FamilyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.FamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReviewMemo = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Count = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.FamilyCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialistName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpirationNotice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReviewMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Count, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label5, Me.Label6, Me.SpecialistName, Me.Label0, Me.ExpirationNotice, Me.Label1, Me.Label17, Me.Label4})
        Me.PageHeader1.Height = 0.75!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Fam. ID"
        Me.Label2.Top = 0.5833333!
        Me.Label2.Width = 0.5!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.5416667!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Family Name"
        Me.Label5.Top = 0.5833333!
        Me.Label5.Width = 1.791667!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.375!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Date"
        Me.Label6.Top = 0.5833333!
        Me.Label6.Width = 0.7916667!
        '
        'SpecialistName
        '
        Me.SpecialistName.DataField = "SpecialistName"
        Me.SpecialistName.Height = 0.2083333!
        Me.SpecialistName.Left = 1.25!
        Me.SpecialistName.Name = "SpecialistName"
        Me.SpecialistName.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.SpecialistName.Tag = ""
        Me.SpecialistName.Text = "SpecialistName"
        Me.SpecialistName.Top = 0.08333334!
        Me.SpecialistName.Width = 5.25!
        '
        'Label0
        '
        Me.Label0.Height = 0.2083333!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Specialist Name:"
        Me.Label0.Top = 0.08333334!
        Me.Label0.Width = 1.208333!
        '
        'ExpirationNotice
        '
        Me.ExpirationNotice.DataField = "ExpirationNotice"
        Me.ExpirationNotice.Height = 0.2083333!
        Me.ExpirationNotice.Left = 1.25!
        Me.ExpirationNotice.Name = "ExpirationNotice"
        Me.ExpirationNotice.Style = "background-color: White; color: Black; font-weight: bold; text-align: left"
        Me.ExpirationNotice.Tag = ""
        Me.ExpirationNotice.Text = "ExpirationNotice"
        Me.ExpirationNotice.Top = 0.2916667!
        Me.ExpirationNotice.Width = 1.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.2083333!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Days Notice:"
        Me.Label1.Top = 0.2916667!
        Me.Label1.Width = 0.8854167!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 3.694!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Memo"
        Me.Label17.Top = 0.5833333!
        Me.Label17.Width = 2.806!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 3.162!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: center"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "Type"
        Me.Label4.Top = 0.583!
        Me.Label4.Width = 0.5320001!
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtReviewDate, Me.FamilyName, Me.FamilyID, Me.ReviewMemo, Me.Count, Me.TextBox1})
        Me.Detail1.Height = 0.1770833!
        Me.Detail1.Name = "Detail1"
        '
        'txtReviewDate
        '
        Me.txtReviewDate.DataField = "DueDate"
        Me.txtReviewDate.Height = 0.1666667!
        Me.txtReviewDate.Left = 2.375!
        Me.txtReviewDate.Name = "txtReviewDate"
        Me.txtReviewDate.OutputFormat = resources.GetString("txtReviewDate.OutputFormat")
        Me.txtReviewDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.txtReviewDate.Tag = ""
        Me.txtReviewDate.Text = "ReviewDate"
        Me.txtReviewDate.Top = 0!
        Me.txtReviewDate.Width = 0.7875!
        '
        'FamilyName
        '
        Me.FamilyName.DataField = "FamilyName"
        Me.FamilyName.Height = 0.1666667!
        Me.FamilyName.Left = 0.5416667!
        Me.FamilyName.Name = "FamilyName"
        Me.FamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.FamilyName.Tag = ""
        Me.FamilyName.Text = "FamilyName"
        Me.FamilyName.Top = 0!
        Me.FamilyName.Width = 1.791667!
        '
        'FamilyID
        '
        Me.FamilyID.DataField = "FamilyID"
        Me.FamilyID.Height = 0.1666667!
        Me.FamilyID.Left = 0!
        Me.FamilyID.Name = "FamilyID"
        Me.FamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.FamilyID.Tag = ""
        Me.FamilyID.Text = "FamilyID"
        Me.FamilyID.Top = 0!
        Me.FamilyID.Width = 0.5!
        '
        'ReviewMemo
        '
        Me.ReviewMemo.DataField = "Description"
        Me.ReviewMemo.Height = 0.16875!
        Me.ReviewMemo.Left = 3.694!
        Me.ReviewMemo.Name = "ReviewMemo"
        Me.ReviewMemo.OutputFormat = resources.GetString("ReviewMemo.OutputFormat")
        Me.ReviewMemo.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.ReviewMemo.Tag = ""
        Me.ReviewMemo.Text = "ReviewMemo"
        Me.ReviewMemo.Top = 0!
        Me.ReviewMemo.Width = 2.806!
        '
        'Count
        '
        Me.Count.Height = 0.1666667!
        Me.Count.Left = 5.712!
        Me.Count.Name = "Count"
        Me.Count.OutputFormat = resources.GetString("Count.OutputFormat")
        Me.Count.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
            "align: left"
        Me.Count.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.Count.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.Count.Tag = ""
        Me.Count.Text = "Count"
        Me.Count.Top = 0!
        Me.Count.Visible = False
        Me.Count.Width = 0.7875!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Type"
        Me.TextBox1.Height = 0.167!
        Me.TextBox1.Left = 3.167!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight:" & _
            " normal; text-align: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Type"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 0.5416667!
        '
        'PageFooter1
        '
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDate, Me.ReportInfo1, Me.Label119})
        Me.PageFooter1.Height = 0.2!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'txtDate
        '
        Me.txtDate.Height = 0.1666667!
        Me.txtDate.Left = 0!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; fo" & _
            "nt-weight: normal; text-align: left"
        Me.txtDate.Tag = ""
        Me.txtDate.Text = "=Format(Date(),""Short Date"")"
        Me.txtDate.Top = 0!
        Me.txtDate.Width = 2.5!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo1.Height = 0.167!
        Me.ReportInfo1.Left = 4.0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "font-family: Times New Roman; font-size: 8pt; font-style: italic; text-align: rig" & _
            "ht"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 2.5!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.871708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" & _
            "nt-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.01666667!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label9})
        Me.ReportHeader1.Height = 0.4166667!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'Label9
        '
        Me.Label9.Height = 0.4166667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 22pt; font-weight: bold; text-align: center; text-decorat" & _
            "ion: underline"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Reminders Report"
        Me.Label9.Top = 0!
        Me.Label9.Width = 6.5!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.0!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.FamilyCount})
        Me.GroupFooter1.Height = 0.3437498!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label3
        '
        Me.Label3.Height = 0.166!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.587!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-weight: bold; text-align: left; vertical-align: middle"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Total Families:"
        Me.Label3.Top = 0.08400001!
        Me.Label3.Width = 1.08!
        '
        'FamilyCount
        '
        Me.FamilyCount.DataField = "FamilyCount"
        Me.FamilyCount.Height = 0.166!
        Me.FamilyCount.Left = 4.75!
        Me.FamilyCount.Name = "FamilyCount"
        Me.FamilyCount.OutputFormat = resources.GetString("FamilyCount.OutputFormat")
        Me.FamilyCount.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: bold; text-" & _
            "align: left; vertical-align: middle; ddo-char-set: 1"
        Me.FamilyCount.Tag = ""
        Me.FamilyCount.Text = "FamilyCount"
        Me.FamilyCount.Top = 0.08400001!
        Me.FamilyCount.Width = 1.215!
        '
        'Login_ReviewDateNoticeReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" & _
                    "-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialistName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpirationNotice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReviewDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReviewMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Count, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents txtReviewDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents FamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReviewMemo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents SpecialistName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ExpirationNotice As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents FamilyCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Count As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label

End Class
