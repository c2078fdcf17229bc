Imports GrapeCity.ActiveReports.SectionReportModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CD9608B_DetailReport
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader1 As PageHeader
    Private WithEvents Detail1 As Detail
    Private WithEvents PageFooter1 As PageFooter

    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CD9608B_DetailReport))
        Me.PageHeader1 = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Label481 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportPeriodEndDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtEstimatedSavings = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSectionCopyLIne = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSectionLetterCopy = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter1 = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.ReportInfo1 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotalEstimatedSavings = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SectionHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtSection = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSectionHeader = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSectionHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.SectionFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label218 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Footer2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label217 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Header3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtSubSection2Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Footer3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Header4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lblEstimatedSavings = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildID = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblChildName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line506 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Footer4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtChildCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblChildCount = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SectionLetterHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.txtSubSection1Header = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSectionLetter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SectionLetterFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtTotalPartDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTotalAllDay = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblSectionLetterTotal = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalPartDay = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTotalAllDay = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Header1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Footer1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.lineGroupFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtLine2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportPeriodEndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstimatedSavings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSectionCopyLIne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSectionLetterCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalEstimatedSavings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSectionHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSectionHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubSection2Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEstimatedSavings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChildCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubSection1Header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSectionLetter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalPartDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAllDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSectionLetterTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalPartDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalAllDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLine2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader1
        '
        Me.PageHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label481, Me.ReportPeriodEndDate, Me.Label195})
        Me.PageHeader1.Height = 0.375!
        Me.PageHeader1.Name = "PageHeader1"
        '
        'Label481
        '
        Me.Label481.Height = 0.2916667!
        Me.Label481.HyperLink = Nothing
        Me.Label481.Left = 0!
        Me.Label481.Name = "Label481"
        Me.Label481.Style = "color: Black; font-size: 16pt; font-weight: bold; text-align: left"
        Me.Label481.Tag = ""
        Me.Label481.Text = "CD9608B Detail Listing"
        Me.Label481.Top = 0.08333334!
        Me.Label481.Width = 3.0!
        '
        'ReportPeriodEndDate
        '
        Me.ReportPeriodEndDate.DataField = "ReportPeriodEndDate"
        Me.ReportPeriodEndDate.Height = 0.1666667!
        Me.ReportPeriodEndDate.Left = 6.333333!
        Me.ReportPeriodEndDate.Name = "ReportPeriodEndDate"
        Me.ReportPeriodEndDate.OutputFormat = resources.GetString("ReportPeriodEndDate.OutputFormat")
        Me.ReportPeriodEndDate.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; " & _
    "ddo-char-set: 1"
        Me.ReportPeriodEndDate.Tag = ""
        Me.ReportPeriodEndDate.Text = "ReportPeriodEndDate"
        Me.ReportPeriodEndDate.Top = 0.08333334!
        Me.ReportPeriodEndDate.Width = 1.666667!
        '
        'Label195
        '
        Me.Label195.Height = 0.2083333!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 4.75!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label195.Tag = ""
        Me.Label195.Text = "Reporting Period Ending:"
        Me.Label195.Top = 0.08333334!
        Me.Label195.Width = 1.583333!
        '
        'Detail1
        '
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildID, Me.txtChildName, Me.txtEstimatedSavings, Me.txtCounter, Me.txtSectionCopyLIne, Me.txtSectionLetterCopy})
        Me.Detail1.Height = 0.1666667!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 0.875!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0!
        Me.txtChildID.Width = 0.8333333!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 1.75!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 1.666667!
        '
        'txtEstimatedSavings
        '
        Me.txtEstimatedSavings.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtEstimatedSavings.DataField = "EstimatedSavings"
        Me.txtEstimatedSavings.Height = 0.1666667!
        Me.txtEstimatedSavings.Left = 6.75!
        Me.txtEstimatedSavings.Name = "txtEstimatedSavings"
        Me.txtEstimatedSavings.OutputFormat = resources.GetString("txtEstimatedSavings.OutputFormat")
        Me.txtEstimatedSavings.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: right; ddo-char-set: 1"
        Me.txtEstimatedSavings.Tag = ""
        Me.txtEstimatedSavings.Text = "EstimatedSavings"
        Me.txtEstimatedSavings.Top = 0!
        Me.txtEstimatedSavings.Width = 1.25!
        '
        'txtCounter
        '
        Me.txtCounter.Height = 0.1666667!
        Me.txtCounter.Left = 3.667!
        Me.txtCounter.Name = "txtCounter"
        Me.txtCounter.Style = "background-color: activecaption; color: Black; font-size: 9pt; font-weight: norma" & _
    "l; text-align: left; ddo-char-set: 1"
        Me.txtCounter.Tag = ""
        Me.txtCounter.Text = "counter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtCounter.Top = 0!
        Me.txtCounter.Visible = False
        Me.txtCounter.Width = 0.8333333!
        '
        'txtSectionCopyLIne
        '
        Me.txtSectionCopyLIne.DataField = "Section"
        Me.txtSectionCopyLIne.Height = 0.25!
        Me.txtSectionCopyLIne.Left = 1.063!
        Me.txtSectionCopyLIne.Name = "txtSectionCopyLIne"
        Me.txtSectionCopyLIne.Style = "background-color: Tomato; color: Black; font-size: 12pt; font-weight: normal; te" & _
    "xt-align: left; ddo-char-set: 1"
        Me.txtSectionCopyLIne.Tag = ""
        Me.txtSectionCopyLIne.Text = "=[SectionLetter] & "". """
        Me.txtSectionCopyLIne.Top = 0!
        Me.txtSectionCopyLIne.Visible = False
        Me.txtSectionCopyLIne.Width = 0.208!
        '
        'txtSectionLetterCopy
        '
        Me.txtSectionLetterCopy.DataField = "SectionLetter"
        Me.txtSectionLetterCopy.Height = 0.167!
        Me.txtSectionLetterCopy.Left = 0.25!
        Me.txtSectionLetterCopy.Name = "txtSectionLetterCopy"
        Me.txtSectionLetterCopy.Style = "background-color: Tomato; color: Black; font-size: 12pt; font-weight: normal; te" & _
    "xt-align: left; ddo-char-set: 1"
        Me.txtSectionLetterCopy.Tag = ""
        Me.txtSectionLetterCopy.Text = "=[SectionLetter] & "". """
        Me.txtSectionLetterCopy.Top = 0!
        Me.txtSectionLetterCopy.Visible = False
        Me.txtSectionLetterCopy.Width = 0.208!
        '
        'PageFooter1
        '
        Me.PageFooter1.CanGrow = False
        Me.PageFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1})
        Me.PageFooter1.Height = 0.2083!
        Me.PageFooter1.Name = "PageFooter1"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = " {PageNumber}"
        Me.ReportInfo1.Height = 0.208!
        Me.ReportInfo1.Left = 3.5!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = ""
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 1.0!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.CanGrow = False
        Me.ReportHeader1.Height = 0!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'ReportFooter1
        '
        Me.ReportFooter1.CanGrow = False
        Me.ReportFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label266, Me.txtTotalEstimatedSavings})
        Me.ReportFooter1.Height = 0.5826!
        Me.ReportFooter1.KeepTogether = True
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'Label266
        '
        Me.Label266.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label266.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label266.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label266.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label266.Height = 0.4583333!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 4.333333!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: center"
        Me.Label266.Tag = ""
        Me.Label266.Text = "Section IV  Total Estimated Savings"
        Me.Label266.Top = 0.08333334!
        Me.Label266.Width = 3.166667!
        '
        'txtTotalEstimatedSavings
        '
        Me.txtTotalEstimatedSavings.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.txtTotalEstimatedSavings.DataField = "EstimatedSavings"
        Me.txtTotalEstimatedSavings.DistinctField = "EstimatedSavings"
        Me.txtTotalEstimatedSavings.Height = 0.2083333!
        Me.txtTotalEstimatedSavings.Left = 4.375!
        Me.txtTotalEstimatedSavings.Name = "txtTotalEstimatedSavings"
        Me.txtTotalEstimatedSavings.OutputFormat = resources.GetString("txtTotalEstimatedSavings.OutputFormat")
        Me.txtTotalEstimatedSavings.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; tex" & _
    "t-align: center; ddo-char-set: 1"
        Me.txtTotalEstimatedSavings.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtTotalEstimatedSavings.Tag = ""
        Me.txtTotalEstimatedSavings.Text = "=Sum([EstimatedSavings])"
        Me.txtTotalEstimatedSavings.Top = 0.2916667!
        Me.txtTotalEstimatedSavings.Width = 3.083333!
        '
        'SectionHeader
        '
        Me.SectionHeader.CanGrow = False
        Me.SectionHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSection, Me.lblSectionHeader, Me.txtSectionHeader})
        Me.SectionHeader.DataField = "SectionHeader"
        Me.SectionHeader.Height = 0.25!
        Me.SectionHeader.KeepTogether = True
        Me.SectionHeader.Name = "SectionHeader"
        '
        'txtSection
        '
        Me.txtSection.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSection.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSection.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSection.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSection.DataField = "Section"
        Me.txtSection.Height = 0.25!
        Me.txtSection.Left = 0!
        Me.txtSection.Name = "txtSection"
        Me.txtSection.Style = "background-color: #EFEFEF; color: Black; font-size: 13pt; font-weight: bold; text" & _
    "-align: left"
        Me.txtSection.Tag = ""
        Me.txtSection.Text = "Section"
        Me.txtSection.Top = 0!
        Me.txtSection.Width = 8.0!
        '
        'lblSectionHeader
        '
        Me.lblSectionHeader.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSectionHeader.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSectionHeader.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSectionHeader.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSectionHeader.DataField = "SectionHeader"
        Me.lblSectionHeader.Height = 0.25!
        Me.lblSectionHeader.HyperLink = Nothing
        Me.lblSectionHeader.Left = 0!
        Me.lblSectionHeader.Name = "lblSectionHeader"
        Me.lblSectionHeader.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: center"
        Me.lblSectionHeader.Tag = ""
        Me.lblSectionHeader.Text = "[SectionHeader]"
        Me.lblSectionHeader.Top = 0!
        Me.lblSectionHeader.Width = 8.0!
        '
        'txtSectionHeader
        '
        Me.txtSectionHeader.DataField = "SectionHeader"
        Me.txtSectionHeader.Height = 0.125!
        Me.txtSectionHeader.Left = 7.708333!
        Me.txtSectionHeader.Name = "txtSectionHeader"
        Me.txtSectionHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: left; ddo-char-set: 1"
        Me.txtSectionHeader.Tag = ""
        Me.txtSectionHeader.Text = "SectionHeader"
        Me.txtSectionHeader.Top = 0.08333334!
        Me.txtSectionHeader.Visible = False
        Me.txtSectionHeader.Width = 0.1666667!
        '
        'SectionFooter
        '
        Me.SectionFooter.Height = 0!
        Me.SectionFooter.Name = "SectionFooter"
        '
        'Header2
        '
        Me.Header2.CanGrow = False
        Me.Header2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label218})
        Me.Header2.Height = 0.2083!
        Me.Header2.KeepTogether = True
        Me.Header2.Name = "Header2"
        '
        'Label218
        '
        Me.Label218.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label218.Height = 0.2083333!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 0!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "color: Black; font-size: 13pt; font-weight: bold; text-align: center"
        Me.Label218.Tag = ""
        Me.Label218.Text = "Reason"
        Me.Label218.Top = 0!
        Me.Label218.Width = 8.0!
        '
        'Footer2
        '
        Me.Footer2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label217})
        Me.Footer2.Height = 0.2083333!
        Me.Footer2.Name = "Footer2"
        '
        'Label217
        '
        Me.Label217.Height = 0.2083333!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 0!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "color: Black; font-size: 11pt; font-style: italic; font-weight: normal; text-alig" & _
    "n: left"
        Me.Label217.Tag = ""
        Me.Label217.Text = "Note: The total of Section II, B., C., and D. must equal the number reported in S" & _
    "ection II A."
        Me.Label217.Top = 0!
        Me.Label217.Width = 8.0!
        '
        'Header3
        '
        Me.Header3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSubSection2Header, Me.Text28})
        Me.Header3.DataField = "SubSection2Header"
        Me.Header3.Height = 0.2917!
        Me.Header3.KeepTogether = True
        Me.Header3.Name = "Header3"
        '
        'txtSubSection2Header
        '
        Me.txtSubSection2Header.DataField = "SubSection2Header"
        Me.txtSubSection2Header.Height = 0.2083333!
        Me.txtSubSection2Header.Left = 0.875!
        Me.txtSubSection2Header.Name = "txtSubSection2Header"
        Me.txtSubSection2Header.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 1"
        Me.txtSubSection2Header.Tag = ""
        Me.txtSubSection2Header.Text = "SubSection2Header"
        Me.txtSubSection2Header.Top = 0.04166668!
        Me.txtSubSection2Header.Width = 7.125!
        '
        'Text28
        '
        Me.Text28.DataField = "ID"
        Me.Text28.Height = 0.1666667!
        Me.Text28.Left = 0.625!
        Me.Text28.Name = "Text28"
        Me.Text28.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: left; ddo-char-set: 1"
        Me.Text28.Tag = ""
        Me.Text28.Text = "ID"
        Me.Text28.Top = 0.04166668!
        Me.Text28.Visible = False
        Me.Text28.Width = 0.2083333!
        '
        'Footer3
        '
        Me.Footer3.Height = 0!
        Me.Footer3.Name = "Footer3"
        '
        'Header4
        '
        Me.Header4.CanGrow = False
        Me.Header4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblEstimatedSavings, Me.lblChildID, Me.lblChildName, Me.Line506})
        Me.Header4.DataField = "ChildID"
        Me.Header4.Height = 0.25!
        Me.Header4.KeepTogether = True
        Me.Header4.Name = "Header4"
        '
        'lblEstimatedSavings
        '
        Me.lblEstimatedSavings.Height = 0.1666667!
        Me.lblEstimatedSavings.HyperLink = Nothing
        Me.lblEstimatedSavings.Left = 6.75!
        Me.lblEstimatedSavings.Name = "lblEstimatedSavings"
        Me.lblEstimatedSavings.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.lblEstimatedSavings.Tag = ""
        Me.lblEstimatedSavings.Text = "Estimated Savings"
        Me.lblEstimatedSavings.Top = 0.04166668!
        Me.lblEstimatedSavings.Width = 1.25!
        '
        'lblChildID
        '
        Me.lblChildID.Height = 0.1666667!
        Me.lblChildID.HyperLink = Nothing
        Me.lblChildID.Left = 0.875!
        Me.lblChildID.Name = "lblChildID"
        Me.lblChildID.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left"
        Me.lblChildID.Tag = ""
        Me.lblChildID.Text = "Child ID"
        Me.lblChildID.Top = 0.04166668!
        Me.lblChildID.Width = 0.8333333!
        '
        'lblChildName
        '
        Me.lblChildName.Height = 0.1666667!
        Me.lblChildName.HyperLink = Nothing
        Me.lblChildName.Left = 1.75!
        Me.lblChildName.Name = "lblChildName"
        Me.lblChildName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblChildName.Tag = ""
        Me.lblChildName.Text = "Child Name"
        Me.lblChildName.Top = 0.04166668!
        Me.lblChildName.Width = 1.666667!
        '
        'Line506
        '
        Me.Line506.Height = 0.0!
        Me.Line506.Left = 0.875!
        Me.Line506.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dot
        Me.Line506.LineWeight = 0.0!
        Me.Line506.Name = "Line506"
        Me.Line506.Tag = ""
        Me.Line506.Top = 0.25!
        Me.Line506.Width = 7.125!
        Me.Line506.X1 = 0.875!
        Me.Line506.X2 = 8.0!
        Me.Line506.Y1 = 0.25!
        Me.Line506.Y2 = 0.25!
        '
        'Footer4
        '
        Me.Footer4.CanGrow = False
        Me.Footer4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildCount, Me.lblChildCount, Me.Line1})
        Me.Footer4.Height = 0.26045!
        Me.Footer4.KeepTogether = True
        Me.Footer4.Name = "Footer4"
        '
        'txtChildCount
        '
        Me.txtChildCount.Height = 0.1666667!
        Me.txtChildCount.Left = 1.75!
        Me.txtChildCount.Name = "txtChildCount"
        Me.txtChildCount.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
    "ign: left"
        Me.txtChildCount.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtChildCount.Tag = ""
        Me.txtChildCount.Text = "=Count([ChildID])"
        Me.txtChildCount.Top = 0.04166668!
        Me.txtChildCount.Width = 1.5!
        '
        'lblChildCount
        '
        Me.lblChildCount.Height = 0.1666667!
        Me.lblChildCount.HyperLink = Nothing
        Me.lblChildCount.Left = 0.875!
        Me.lblChildCount.Name = "lblChildCount"
        Me.lblChildCount.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " & _
    "left"
        Me.lblChildCount.Tag = ""
        Me.lblChildCount.Text = "Child Count:"
        Me.lblChildCount.Top = 0.04166668!
        Me.lblChildCount.Width = 0.8333333!
        '
        'Line1
        '
        Me.Line1.Height = 0.01016669!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.23!
        Me.Line1.Width = 8.0!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 8.0!
        Me.Line1.Y1 = 0.23!
        Me.Line1.Y2 = 0.2401667!
        '
        'SectionLetterHeader
        '
        Me.SectionLetterHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtSubSection1Header, Me.txtSectionLetter, Me.Line7})
        Me.SectionLetterHeader.DataField = "SubSection1Header"
        Me.SectionLetterHeader.Height = 0.3333!
        Me.SectionLetterHeader.KeepTogether = True
        Me.SectionLetterHeader.Name = "SectionLetterHeader"
        '
        'txtSubSection1Header
        '
        Me.txtSubSection1Header.DataField = "SubSection1Header"
        Me.txtSubSection1Header.Height = 0.25!
        Me.txtSubSection1Header.Left = 0.5416667!
        Me.txtSubSection1Header.Name = "txtSubSection1Header"
        Me.txtSubSection1Header.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 1"
        Me.txtSubSection1Header.Tag = ""
        Me.txtSubSection1Header.Text = "SubSection1Header"
        Me.txtSubSection1Header.Top = 0.04166668!
        Me.txtSubSection1Header.Width = 7.458333!
        '
        'txtSectionLetter
        '
        Me.txtSectionLetter.DataField = "SectionLetter"
        Me.txtSectionLetter.Height = 0.25!
        Me.txtSectionLetter.Left = 0.208!
        Me.txtSectionLetter.Name = "txtSectionLetter"
        Me.txtSectionLetter.Style = "background-color: White; color: Black; font-size: 12pt; font-weight: normal; tex" & _
    "t-align: left; ddo-char-set: 1"
        Me.txtSectionLetter.Tag = ""
        Me.txtSectionLetter.Text = "=[SectionLetter] & "". """
        Me.txtSectionLetter.Top = 0.042!
        Me.txtSectionLetter.Width = 0.3333333!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.2083333!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 0.2916667!
        Me.Line7.Visible = False
        Me.Line7.Width = 7.666667!
        Me.Line7.X1 = 0.2083333!
        Me.Line7.X2 = 7.875!
        Me.Line7.Y1 = 0.2916667!
        Me.Line7.Y2 = 0.2916667!
        '
        'SectionLetterFooter
        '
        Me.SectionLetterFooter.CanShrink = True
        Me.SectionLetterFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTotalPartDay, Me.txtTotalAllDay, Me.lblSectionLetterTotal, Me.lblTotalPartDay, Me.lblTotalAllDay})
        Me.SectionLetterFooter.Height = 0.7180166!
        Me.SectionLetterFooter.KeepTogether = True
        Me.SectionLetterFooter.Name = "SectionLetterFooter"
        '
        'txtTotalPartDay
        '
        Me.txtTotalPartDay.Height = 0.2076389!
        Me.txtTotalPartDay.Left = 5.166667!
        Me.txtTotalPartDay.Name = "txtTotalPartDay"
        Me.txtTotalPartDay.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; " & _
    "ddo-char-set: 1"
        Me.txtTotalPartDay.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotalPartDay.Tag = ""
        Me.txtTotalPartDay.Text = "=Sum(IIf(Not IsNull([ChildID]) And Right$([SectionCode],4)=""Part"",1,0))"
        Me.txtTotalPartDay.Top = 0.5!
        Me.txtTotalPartDay.Width = 1.415972!
        '
        'txtTotalAllDay
        '
        Me.txtTotalAllDay.Height = 0.2076389!
        Me.txtTotalAllDay.Left = 6.583333!
        Me.txtTotalAllDay.Name = "txtTotalAllDay"
        Me.txtTotalAllDay.Style = "background-color: White; color: Black; font-weight: normal; text-align: center; " & _
    "ddo-char-set: 1"
        Me.txtTotalAllDay.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtTotalAllDay.Tag = ""
        Me.txtTotalAllDay.Text = "=Sum(IIf(Not IsNull([ChildID]) And Right$([SectionCode],3)=""All"",1,0))"
        Me.txtTotalAllDay.Top = 0.5!
        Me.txtTotalAllDay.Width = 1.415972!
        '
        'lblSectionLetterTotal
        '
        Me.lblSectionLetterTotal.Height = 0.2076389!
        Me.lblSectionLetterTotal.HyperLink = Nothing
        Me.lblSectionLetterTotal.Left = 0.25!
        Me.lblSectionLetterTotal.Name = "lblSectionLetterTotal"
        Me.lblSectionLetterTotal.Style = "color: Black; font-weight: normal; text-align: right; ddo-char-set: 1"
        Me.lblSectionLetterTotal.Tag = ""
        Me.lblSectionLetterTotal.Text = "Total"
        Me.lblSectionLetterTotal.Top = 0.5!
        Me.lblSectionLetterTotal.Visible = False
        Me.lblSectionLetterTotal.Width = 4.916667!
        '
        'lblTotalPartDay
        '
        Me.lblTotalPartDay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPartDay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPartDay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPartDay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalPartDay.Height = 0.5!
        Me.lblTotalPartDay.HyperLink = Nothing
        Me.lblTotalPartDay.Left = 5.166667!
        Me.lblTotalPartDay.Name = "lblTotalPartDay"
        Me.lblTotalPartDay.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblTotalPartDay.Tag = ""
        Me.lblTotalPartDay.Text = "Number of Children Remaining for Part of the Day"
        Me.lblTotalPartDay.Top = 0!
        Me.lblTotalPartDay.Width = 1.416667!
        '
        'lblTotalAllDay
        '
        Me.lblTotalAllDay.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalAllDay.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalAllDay.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalAllDay.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTotalAllDay.Height = 0.5!
        Me.lblTotalAllDay.HyperLink = Nothing
        Me.lblTotalAllDay.Left = 6.583333!
        Me.lblTotalAllDay.Name = "lblTotalAllDay"
        Me.lblTotalAllDay.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblTotalAllDay.Tag = ""
        Me.lblTotalAllDay.Text = "Number of Children Remaining for All of the Day"
        Me.lblTotalAllDay.Top = 0!
        Me.lblTotalAllDay.Width = 1.416667!
        '
        'Header1
        '
        Me.Header1.Height = 0!
        Me.Header1.Name = "Header1"
        '
        'Footer1
        '
        Me.Footer1.Height = 0!
        Me.Footer1.Name = "Footer1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lineGroupFooter
        '
        Me.lineGroupFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line2, Me.txtLine2})
        Me.lineGroupFooter.Height = 0!
        Me.lineGroupFooter.Name = "lineGroupFooter"
        '
        'Line2
        '
        Me.Line2.Height = 0.01016666!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0!
        Me.Line2.Width = 8.0!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 8.0!
        Me.Line2.Y1 = 0!
        Me.Line2.Y2 = 0.01016666!
        '
        'txtLine2
        '
        Me.txtLine2.DataField = "SectionLetter"
        Me.txtLine2.Height = 0.25!
        Me.txtLine2.Left = 0!
        Me.txtLine2.Name = "txtLine2"
        Me.txtLine2.Style = "background-color: Tomato; color: Black; font-size: 12pt; font-weight: normal; te" & _
    "xt-align: left; ddo-char-set: 1"
        Me.txtLine2.Tag = ""
        Me.txtLine2.Text = "=[SectionLetter] & "". """
        Me.txtLine2.Top = 0!
        Me.txtLine2.Visible = False
        Me.txtLine2.Width = 0.208!
        '
        'CD9608B_DetailReport
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader1)
        Me.Sections.Add(Me.SectionHeader)
        Me.Sections.Add(Me.Header1)
        Me.Sections.Add(Me.Header2)
        Me.Sections.Add(Me.SectionLetterHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Header3)
        Me.Sections.Add(Me.Header4)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.Footer4)
        Me.Sections.Add(Me.Footer3)
        Me.Sections.Add(Me.lineGroupFooter)
        Me.Sections.Add(Me.SectionLetterFooter)
        Me.Sections.Add(Me.Footer2)
        Me.Sections.Add(Me.Footer1)
        Me.Sections.Add(Me.SectionFooter)
        Me.Sections.Add(Me.PageFooter1)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" & _
            "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportPeriodEndDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstimatedSavings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSectionCopyLIne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSectionLetterCopy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalEstimatedSavings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSectionHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSectionHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubSection2Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEstimatedSavings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChildCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubSection1Header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSectionLetter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalPartDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAllDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSectionLetterTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalPartDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalAllDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLine2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents txtChildID As TextBox
    Private WithEvents txtChildName As TextBox
    Private WithEvents txtEstimatedSavings As TextBox
    Private WithEvents ReportHeader1 As ReportHeader
    Private WithEvents ReportFooter1 As ReportFooter
    Private WithEvents Label266 As Label
    Private WithEvents txtTotalEstimatedSavings As TextBox
    Private WithEvents Label481 As Label
    Private WithEvents ReportPeriodEndDate As TextBox
    Private WithEvents Label195 As Label
    Private WithEvents SectionHeader As GroupHeader
    Private WithEvents SectionFooter As GroupFooter
    Private WithEvents Header2 As GroupHeader
    Private WithEvents Footer2 As GroupFooter
    Private WithEvents Header3 As GroupHeader
    Private WithEvents Footer3 As GroupFooter
    Private WithEvents Header4 As GroupHeader
    Private WithEvents Footer4 As GroupFooter
    Private WithEvents SectionLetterHeader As GroupHeader
    Private WithEvents SectionLetterFooter As GroupFooter
    Private WithEvents txtSection As TextBox
    Private WithEvents lblSectionHeader As Label
    Private WithEvents txtSectionHeader As TextBox
    Private WithEvents Label218 As Label
    Private WithEvents txtSubSection2Header As TextBox
    Private WithEvents Text28 As TextBox
    Private WithEvents lblEstimatedSavings As Label
    Private WithEvents lblChildID As Label
    Private WithEvents lblChildName As Label
    Private WithEvents Line506 As Line
    Private WithEvents txtChildCount As TextBox
    Private WithEvents lblChildCount As Label
    Private WithEvents txtTotalPartDay As TextBox
    Private WithEvents txtTotalAllDay As TextBox
    Private WithEvents lblSectionLetterTotal As Label
    Private WithEvents lblTotalPartDay As Label
    Private WithEvents lblTotalAllDay As Label
    Private WithEvents txtSubSection1Header As TextBox
    Private WithEvents txtSectionLetter As TextBox
    Private WithEvents Line7 As Line
    Private WithEvents Header1 As GroupHeader
    Private WithEvents Footer1 As GroupFooter
    Private WithEvents Label217 As Label
    Private WithEvents ReportInfo1 As ReportInfo
    Private WithEvents txtCounter As TextBox
    Private WithEvents Line1 As Line
    Private WithEvents GroupHeader1 As GroupHeader
    Private WithEvents lineGroupFooter As GroupFooter
    Private WithEvents Line2 As Line
    Private WithEvents txtSectionLetterCopy As TextBox
    Private WithEvents txtLine2 As TextBox
    Private WithEvents txtSectionCopyLIne As TextBox
End Class
