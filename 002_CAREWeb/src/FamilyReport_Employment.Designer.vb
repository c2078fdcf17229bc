<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyReport_Employment
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyReport_Employment))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.FamilyEmploymentIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label124 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.Silver
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label121, Me.TextBox10, Me.Label130, Me.TextBox19, Me.TextBox23, Me.Line4, Me.Label137, Me.TextBox28, Me.Label123, Me.Label124, Me.TextBox11})
        Me.Detail.Height = 0.3666667!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'FamilyEmploymentIDHeader
        '
        Me.FamilyEmploymentIDHeader.DataField = "FamilyEmploymentID"
        Me.FamilyEmploymentIDHeader.Height = 0.0!
        Me.FamilyEmploymentIDHeader.Name = "FamilyEmploymentIDHeader"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label121
        '
        Me.Label121.Height = 0.17!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 4.819!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "font-size: 8pt; font-weight: bold"
        Me.Label121.Text = "Industry Type:"
        Me.Label121.Top = 0.09200001!
        Me.Label121.Width = 1.030149!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "IndustryType"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 6.166001!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font-" &
    "weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "IndustryType"
        Me.TextBox10.Top = 0.104!
        Me.TextBox10.Width = 1.172849!
        '
        'Label130
        '
        Me.Label130.Height = 0.17!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 9.070001!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "font-size: 8pt; font-weight: bold"
        Me.Label130.Text = "to"
        Me.Label130.Top = 0.09799999!
        Me.Label130.Width = 0.242149!
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.DataField = "EffectiveStopDate"
        Me.TextBox19.Height = 0.1666667!
        Me.TextBox19.Left = 9.204!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font-" &
    "weight: normal; text-align: right; ddo-char-set: 1"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "EffectiveStopDate"
        Me.TextBox19.Top = 0.09799999!
        Me.TextBox19.Width = 0.6290035!
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = False
        Me.TextBox23.DataField = "CompanyName"
        Me.TextBox23.Height = 0.1667!
        Me.TextBox23.Left = 3.479!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font-" &
    "weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "CompanyName"
        Me.TextBox23.Top = 0.104!
        Me.TextBox23.Width = 1.240299!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.1038511!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.0!
        Me.Line4.Width = 9.743301!
        Me.Line4.X1 = 0.1038511!
        Me.Line4.X2 = 9.847153!
        Me.Line4.Y1 = 0.0!
        Me.Line4.Y2 = 0.0!
        '
        'Label137
        '
        Me.Label137.Height = 0.17!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 7.393001!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "font-size: 8pt; font-weight: bold"
        Me.Label137.Text = "Effective Date:"
        Me.Label137.Top = 0.09200001!
        Me.Label137.Width = 0.86515!
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = False
        Me.TextBox28.DataField = "EffectiveStartDate"
        Me.TextBox28.Height = 0.1666667!
        Me.TextBox28.Left = 8.302!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.OutputFormat = resources.GetString("TextBox28.OutputFormat")
        Me.TextBox28.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font-" &
    "weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = "EffectiveStartDate"
        Me.TextBox28.Top = 0.09200001!
        Me.TextBox28.Width = 0.7679993!
        '
        'Label123
        '
        Me.Label123.Height = 0.17!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 1.895!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "font-size: 8pt; font-weight: bold"
        Me.Label123.Text = "Employer\Company Name:"
        Me.Label123.Top = 0.09799999!
        Me.Label123.Width = 1.557!
        '
        'Label124
        '
        Me.Label124.Height = 0.17!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 3.72529E-09!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "font-size: 8pt; font-weight: bold"
        Me.Label124.Text = "ParentType:"
        Me.Label124.Top = 0.08899999!
        Me.Label124.Width = 0.803!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "ParentType"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 0.862!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font-" &
    "weight: normal; text-align: left; ddo-char-set: 1"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "ParentType"
        Me.TextBox11.Top = 0.104!
        Me.TextBox11.Width = 0.947!
        '
        'FamilyReport_Employment
        '
        Me.MasterReport = False
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.847153!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyEmploymentIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents FamilyEmploymentIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
