<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TrustlineReceiptReport
    Inherits GrapeCity.ActiveReports.SectionReport
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    '<summary>
    ' Clean up any resources being used.
    '</summary>
    '<param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    '<summary>
    ' Required method for Designer support - do not modify
    ' the contents of this method with the code editor.
    '</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TrustlineReceiptReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtPvInfo = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text50 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text51 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text52 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text53 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.LastName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text55 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Text56 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.txtHeader2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtInfo2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.txtInfo1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtHeader1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LastName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeader2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeader1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.CanShrink = True
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Line1, Me.Label2, Me.Label3, Me.Label5, Me.Label6, Me.Label7})
        Me.PageHeader.Height = 0.4166667!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.2292!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: Times New Roman; font-weight: bold"
        Me.Label1.Text = "Provider"
        Me.Label1.Top = 0.125!
        Me.Label1.Width = 3.458!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.375!
        Me.Line1.Width = 9.8333!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 9.8333!
        Me.Line1.Y1 = 0.375!
        Me.Line1.Y2 = 0.375!
        '
        'Label2
        '
        Me.Label2.Height = 0.2292!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.5!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: Times New Roman; font-weight: bold"
        Me.Label2.Text = "Agency"
        Me.Label2.Top = 0.125!
        Me.Label2.Width = 2.042!
        '
        'Label3
        '
        Me.Label3.Height = 0.2292!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.583!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: Times New Roman; font-weight: bold"
        Me.Label3.Text = "Specialist"
        Me.Label3.Top = 0.125!
        Me.Label3.Width = 1.75!
        '
        'Label5
        '
        Me.Label5.Height = 0.2292!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 7.375!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: Times New Roman; font-weight: bold"
        Me.Label5.Text = "Packet Due"
        Me.Label5.Top = 0.125!
        Me.Label5.Width = 0.7920008!
        '
        'Label6
        '
        Me.Label6.Height = 0.2292!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 8.208!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: Times New Roman; font-weight: bold"
        Me.Label6.Text = "Returned"
        Me.Label6.Top = 0.125!
        Me.Label6.Width = 0.7919998!
        '
        'Label7
        '
        Me.Label7.Height = 0.2292!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 9.042001!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: Times New Roman; font-weight: bold"
        Me.Label7.Text = "Tax ID"
        Me.Label7.Top = 0.125!
        Me.Label7.Width = 0.7909994!
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPvInfo, Me.txtAgencyName, Me.Text50, Me.Text51, Me.Text52, Me.Text53, Me.LastName, Me.Text55, Me.Text56})
        Me.Detail.Height = 0.625!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtPvInfo
        '
        Me.txtPvInfo.DistinctField = ""
        Me.txtPvInfo.Height = 0.1666667!
        Me.txtPvInfo.Left = 0!
        Me.txtPvInfo.Name = "txtPvInfo"
        Me.txtPvInfo.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtPvInfo.SummaryGroup = ""
        Me.txtPvInfo.Tag = ""
        Me.txtPvInfo.Text = "= ProviderName + "" - "" + ProviderID"
        Me.txtPvInfo.Top = 0.04166667!
        Me.txtPvInfo.Width = 3.458333!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 3.5!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t; ddo-char-set: 1"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.04166667!
        Me.txtAgencyName.Width = 2.041667!
        '
        'Text50
        '
        Me.Text50.DataField = "SpecialistName"
        Me.Text50.Height = 0.1666667!
        Me.Text50.Left = 5.583333!
        Me.Text50.Name = "Text50"
        Me.Text50.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t; ddo-char-set: 1"
        Me.Text50.Tag = ""
        Me.Text50.Text = "SpecialistName"
        Me.Text50.Top = 0.04166667!
        Me.Text50.Width = 1.75!
        '
        'Text51
        '
        Me.Text51.DataField = "TrustlinePacketDueDate"
        Me.Text51.Height = 0.1666667!
        Me.Text51.Left = 7.375!
        Me.Text51.Name = "Text51"
        Me.Text51.OutputFormat = resources.GetString("Text51.OutputFormat")
        Me.Text51.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t; ddo-char-set: 1"
        Me.Text51.Tag = ""
        Me.Text51.Text = "TrustlinePacketDueDate"
        Me.Text51.Top = 0.04166667!
        Me.Text51.Width = 0.7916667!
        '
        'Text52
        '
        Me.Text52.DataField = "TrustlineReturnedDate"
        Me.Text52.Height = 0.1666667!
        Me.Text52.Left = 8.208333!
        Me.Text52.Name = "Text52"
        Me.Text52.OutputFormat = resources.GetString("Text52.OutputFormat")
        Me.Text52.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t; ddo-char-set: 1"
        Me.Text52.Tag = ""
        Me.Text52.Text = "TrustlineReturnedDate"
        Me.Text52.Top = 0.04166667!
        Me.Text52.Width = 0.7916667!
        '
        'Text53
        '
        Me.Text53.DataField = "TaxID"
        Me.Text53.Height = 0.1666667!
        Me.Text53.Left = 9.041667!
        Me.Text53.Name = "Text53"
        Me.Text53.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t; ddo-char-set: 1"
        Me.Text53.Tag = ""
        Me.Text53.Text = "TaxID"
        Me.Text53.Top = 0.04166667!
        Me.Text53.Width = 0.7916667!
        '
        'LastName
        '
        Me.LastName.DataField = "LastName"
        Me.LastName.Height = 0.1666667!
        Me.LastName.Left = 6.75!
        Me.LastName.Name = "LastName"
        Me.LastName.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t; ddo-char-set: 1"
        Me.LastName.Tag = ""
        Me.LastName.Text = "LastName"
        Me.LastName.Top = 0.04166667!
        Me.LastName.Visible = False
        Me.LastName.Width = 0.5833333!
        '
        'Text55
        '
        Me.Text55.DataField = "StreetAddress"
        Me.Text55.Height = 0.1666667!
        Me.Text55.Left = 0!
        Me.Text55.Name = "Text55"
        Me.Text55.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t; ddo-char-set: 1"
        Me.Text55.Tag = ""
        Me.Text55.Text = "StreetAddress"
        Me.Text55.Top = 0.2083333!
        Me.Text55.Width = 3.458333!
        '
        'Text56
        '
        Me.Text56.DataField = "=MailCity + "" "" + MailState + "", "" + MailZipCode"
        Me.Text56.Height = 0.1666667!
        Me.Text56.Left = 0!
        Me.Text56.Name = "Text56"
        Me.Text56.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: lef" & _
            "t; ddo-char-set: 1"
        Me.Text56.Tag = ""
        Me.Text56.Text = "=([MailCity]) & "" "" & ([MailState]) & "", "" & ([MailZipCode])"
        Me.Text56.Top = 0.375!
        Me.Text56.Width = 3.458333!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.04200006!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " & _
            "font-weight: normal"
        Me.ReportInfo1.Top = 0.028!
        Me.ReportInfo1.Width = 1.885!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 7.833!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; " & _
            "font-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.028!
        Me.ReportInfo2.Width = 2.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.632025!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" & _
            "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.02166666!
        Me.Label119.Width = 0.7565833!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtHeader2, Me.txtInfo2, Me.Line25, Me.Line26, Me.txtInfo1, Me.txtHeader1})
        Me.ReportHeader.Height = 0.9166667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtHeader2
        '
        Me.txtHeader2.DataField = "ReceivedBeyondHeader"
        Me.txtHeader2.Height = 0.4166667!
        Me.txtHeader2.Left = 0.04166667!
        Me.txtHeader2.Name = "txtHeader2"
        Me.txtHeader2.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 2" & _
            "4pt; font-weight: bold; text-align: left"
        Me.txtHeader2.Tag = ""
        Me.txtHeader2.Text = "=""Applications Received More Than "" & ([DayPastDue]) & "" Days After Due Date"""
        Me.txtHeader2.Top = 0.04166667!
        Me.txtHeader2.Visible = False
        Me.txtHeader2.Width = 9.75!
        '
        'txtInfo2
        '
        Me.txtInfo2.DataField = "ReceivedBeyondSubtitle"
        Me.txtInfo2.Height = 0.25!
        Me.txtInfo2.Left = 0.04166667!
        Me.txtInfo2.Name = "txtInfo2"
        Me.txtInfo2.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; ddo-char-set: 1"
        Me.txtInfo2.Tag = ""
        Me.txtInfo2.Text = "=""As of "" & ([EffectiveDate]) & "", the following providers returned their Trust" & _
            "line applications more than "" & ([DayPastDue]) & "" days after the Trustline Pa" & _
            "cket Due Date."""
        Me.txtInfo2.Top = 0.6666667!
        Me.txtInfo2.Visible = False
        Me.txtInfo2.Width = 9.75!
        '
        'Line25
        '
        Me.Line25.Height = 0!
        Me.Line25.Left = 0!
        Me.Line25.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line25.LineWeight = 2.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 0.5416667!
        Me.Line25.Width = 9.833333!
        Me.Line25.X1 = 0.0!
        Me.Line25.X2 = 9.833333!
        Me.Line25.Y1 = 0.5416667!
        Me.Line25.Y2 = 0.5416667!
        '
        'Line26
        '
        Me.Line26.Height = 0!
        Me.Line26.Left = 0!
        Me.Line26.LineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 0.5833333!
        Me.Line26.Width = 9.833333!
        Me.Line26.X1 = 0.0!
        Me.Line26.X2 = 9.833333!
        Me.Line26.Y1 = 0.5833333!
        Me.Line26.Y2 = 0.5833333!
        '
        'txtInfo1
        '
        Me.txtInfo1.DataField = "NotReceivedSubtitle"
        Me.txtInfo1.Height = 0.25!
        Me.txtInfo1.Left = 0.04166667!
        Me.txtInfo1.Name = "txtInfo1"
        Me.txtInfo1.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" & _
            "; ddo-char-set: 1"
        Me.txtInfo1.Tag = ""
        Me.txtInfo1.Text = "=""As of "" & ([EffectiveDate]) & "", the following providers failed to return thei" & _
            "r Trustline applications within "" & ([DayPastDue]) & "" days of the Trustline Pa" & _
            "cket Due Date."""
        Me.txtInfo1.Top = 0.6666667!
        Me.txtInfo1.Width = 9.75!
        '
        'txtHeader1
        '
        Me.txtHeader1.DataField = "NotReceivedHeader"
        Me.txtHeader1.Height = 0.4166667!
        Me.txtHeader1.Left = 0.04166667!
        Me.txtHeader1.Name = "txtHeader1"
        Me.txtHeader1.Style = "background-color: White; color: Navy; font-family: Times New Roman; font-size: 2" & _
            "4pt; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.txtHeader1.Tag = ""
        Me.txtHeader1.Text = "=""Applications Not Received Within "" & ([DayPastDue]) & "" Days of Due Date"""
        Me.txtHeader1.Top = 0.04166667!
        Me.txtHeader1.Width = 9.75!
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'TrustlineReceiptReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREREPO" & _
            "RTS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTrustlineReceiptReports]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.9583!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LastName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeader2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeader1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtPvInfo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtAgencyName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text50 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text52 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text53 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents LastName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text55 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text56 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Friend WithEvents txtHeader2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtInfo2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents txtInfo1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtHeader1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportInfo1 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents ReportInfo2 As GrapeCity.ActiveReports.SectionReportModel.ReportInfo
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
