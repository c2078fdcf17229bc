Imports CAREWeb
Namespace Global.DrataDor
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyPaymentPlanReport_Detail
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer.
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyPaymentPlanReport_Detail))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageHeaderSection = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.PageFooterSection = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnCount = 2
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.txtCounter})
        Me.Detail.Height = 0.2480833!
        Me.Detail.Name = "Detail"
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "NOAText"
        Me.TextBox16.Height = 0.2479999!
        Me.TextBox16.Left = 0.2765213!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.TextBox16.Text = "$________________ "
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 1.388479!
        '
        'TextBox17
        '
        Me.TextBox17.CurrencyCulture = New System.Globalization.CultureInfo("en-US")
        Me.TextBox17.DataField = "Amount"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 0.419!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "Amount"
        Me.TextBox17.Top = 0.00008331984!
        Me.TextBox17.Width = 0.958!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "NOAText"
        Me.TextBox18.Height = 0.2479999!
        Me.TextBox18.Left = 1.883!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.TextBox18.Text = "By:________________ "
        Me.TextBox18.Top = 0.00008331984!
        Me.TextBox18.Width = 1.622!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "InvoiceDate"
        Me.TextBox19.Height = 0.1666667!
        Me.TextBox19.Left = 2.205!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "CreationDate"
        Me.TextBox19.Top = 0.00008331984!
        Me.TextBox19.Width = 1.0!
        '
        'txtCounter
        '
        Me.txtCounter.DataField = "FamilyID"
        Me.txtCounter.Height = 0.248!
        Me.txtCounter.Left = 0.079!
        Me.txtCounter.Name = "txtCounter"
        Me.txtCounter.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.txtCounter.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCounter.SummaryGroup = "GroupHeader2"
        Me.txtCounter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCounter.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageTotal
        Me.txtCounter.Tag = ""
        Me.txtCounter.Text = "=1"
        Me.txtCounter.Top = 0.00008331984!
        Me.txtCounter.Width = 0.198!
        '
        'PageHeaderSection
        '
        Me.PageHeaderSection.Height = 0.0!
        Me.PageHeaderSection.Name = "PageHeaderSection"
        '
        'PageFooterSection
        '
        Me.PageFooterSection.Height = 0.0!
        Me.PageFooterSection.Name = "PageFooterSection"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.DataField = "FamilyID"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.02083333!
        Me.GroupFooter1.Name = "GroupFooter1"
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
        '
        'FamilyPaymentPlanReport_Detail
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\fileserver.example\Users\jsmith\TimeShtB" &
    "atch.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptCertificate_ELRATIA]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.083333!
        Me.Script = "/*Option Compare Database*/"
        Me.Sections.Add(Me.PageHeaderSection)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.PageFooterSection)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-ch" &
            "ar-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bol" &
            "d", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeaderSection As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooterSection As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtCounter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
End Namespace
